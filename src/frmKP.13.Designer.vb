Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        PrEP_CT_Facility_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M50Plus
        '
        PrEP_CT_Facility_M50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M50Plus.Location = New Point(2457, 2799)
        PrEP_CT_Facility_M50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M50Plus.Name = "PrEP_CT_Facility_M50Plus"
        PrEP_CT_Facility_M50Plus.ReadOnly = True
        PrEP_CT_Facility_M50Plus.Size = New Size(144, 46)
        PrEP_CT_Facility_M50Plus.TabIndex = 22720
        PrEP_CT_Facility_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M45to49
        '
        PrEP_CT_Facility_M45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M45to49.Location = New Point(2295, 2799)
        PrEP_CT_Facility_M45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M45to49.Name = "PrEP_CT_Facility_M45to49"
        PrEP_CT_Facility_M45to49.ReadOnly = True
        PrEP_CT_Facility_M45to49.Size = New Size(144, 46)
        PrEP_CT_Facility_M45to49.TabIndex = 22719
        PrEP_CT_Facility_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M40to44
        '
        PrEP_CT_Facility_M40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M40to44.Location = New Point(2133, 2799)
        PrEP_CT_Facility_M40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M40to44.Name = "PrEP_CT_Facility_M40to44"
        PrEP_CT_Facility_M40to44.ReadOnly = True
        PrEP_CT_Facility_M40to44.Size = New Size(144, 46)
        PrEP_CT_Facility_M40to44.TabIndex = 22718
        PrEP_CT_Facility_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M35to39
        '
        PrEP_CT_Facility_M35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M35to39.Location = New Point(1971, 2799)
        PrEP_CT_Facility_M35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M35to39.Name = "PrEP_CT_Facility_M35to39"
        PrEP_CT_Facility_M35to39.ReadOnly = True
        PrEP_CT_Facility_M35to39.Size = New Size(144, 46)
        PrEP_CT_Facility_M35to39.TabIndex = 22717
        PrEP_CT_Facility_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M30to34
        '
        PrEP_CT_Facility_M30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M30to34.Location = New Point(1809, 2799)
        PrEP_CT_Facility_M30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M30to34.Name = "PrEP_CT_Facility_M30to34"
        PrEP_CT_Facility_M30to34.ReadOnly = True
        PrEP_CT_Facility_M30to34.Size = New Size(144, 46)
        PrEP_CT_Facility_M30to34.TabIndex = 22716
        PrEP_CT_Facility_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M25to29
        '
        PrEP_CT_Facility_M25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M25to29.Location = New Point(1647, 2799)
        PrEP_CT_Facility_M25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M25to29.Name = "PrEP_CT_Facility_M25to29"
        PrEP_CT_Facility_M25to29.ReadOnly = True
        PrEP_CT_Facility_M25to29.Size = New Size(144, 46)
        PrEP_CT_Facility_M25to29.TabIndex = 22715
        PrEP_CT_Facility_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M20to24
        '
        PrEP_CT_Facility_M20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M20to24.Location = New Point(1485, 2799)
        PrEP_CT_Facility_M20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M20to24.Name = "PrEP_CT_Facility_M20to24"
        PrEP_CT_Facility_M20to24.ReadOnly = True
        PrEP_CT_Facility_M20to24.Size = New Size(144, 46)
        PrEP_CT_Facility_M20to24.TabIndex = 22714
        PrEP_CT_Facility_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Facility_M15to19
        '
        PrEP_CT_Facility_M15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Facility_M15to19.BackColor = SystemColors.HighlightText
        PrEP_CT_Facility_M15to19.Location = New Point(1323, 2799)
        PrEP_CT_Facility_M15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Facility_M15to19.Name = "PrEP_CT_Facility_M15to19"
        PrEP_CT_Facility_M15to19.ReadOnly = True
        PrEP_CT_Facility_M15to19.Size = New Size(144, 46)
        PrEP_CT_Facility_M15to19.TabIndex = 22713
        PrEP_CT_Facility_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_50Plus
        '
        PrEP_CT_PrEPDistribution_50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_50Plus.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_50Plus.Location = New Point(2457, 2718)
        PrEP_CT_PrEPDistribution_50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_50Plus.Name = "PrEP_CT_PrEPDistribution_50Plus"
        PrEP_CT_PrEPDistribution_50Plus.ReadOnly = True
        PrEP_CT_PrEPDistribution_50Plus.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_50Plus.TabIndex = 21174
        PrEP_CT_PrEPDistribution_50Plus.TabStop = False
        PrEP_CT_PrEPDistribution_50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_45to49
        '
        PrEP_CT_PrEPDistribution_45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_45to49.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_45to49.Location = New Point(2295, 2718)
        PrEP_CT_PrEPDistribution_45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_45to49.Name = "PrEP_CT_PrEPDistribution_45to49"
        PrEP_CT_PrEPDistribution_45to49.ReadOnly = True
        PrEP_CT_PrEPDistribution_45to49.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_45to49.TabIndex = 21175
        PrEP_CT_PrEPDistribution_45to49.TabStop = False
        PrEP_CT_PrEPDistribution_45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_40to44
        '
        PrEP_CT_PrEPDistribution_40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_40to44.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_40to44.Location = New Point(2133, 2718)
        PrEP_CT_PrEPDistribution_40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_40to44.Name = "PrEP_CT_PrEPDistribution_40to44"
        PrEP_CT_PrEPDistribution_40to44.ReadOnly = True
        PrEP_CT_PrEPDistribution_40to44.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_40to44.TabIndex = 21176
        PrEP_CT_PrEPDistribution_40to44.TabStop = False
        PrEP_CT_PrEPDistribution_40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_35to39
        '
        PrEP_CT_PrEPDistribution_35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_35to39.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_35to39.Location = New Point(1971, 2718)
        PrEP_CT_PrEPDistribution_35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_35to39.Name = "PrEP_CT_PrEPDistribution_35to39"
        PrEP_CT_PrEPDistribution_35to39.ReadOnly = True
        PrEP_CT_PrEPDistribution_35to39.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_35to39.TabIndex = 21177
        PrEP_CT_PrEPDistribution_35to39.TabStop = False
        PrEP_CT_PrEPDistribution_35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_30to34
        '
        PrEP_CT_PrEPDistribution_30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_30to34.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_30to34.Location = New Point(1809, 2718)
        PrEP_CT_PrEPDistribution_30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_30to34.Name = "PrEP_CT_PrEPDistribution_30to34"
        PrEP_CT_PrEPDistribution_30to34.ReadOnly = True
        PrEP_CT_PrEPDistribution_30to34.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_30to34.TabIndex = 21178
        PrEP_CT_PrEPDistribution_30to34.TabStop = False
        PrEP_CT_PrEPDistribution_30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_25to29
        '
        PrEP_CT_PrEPDistribution_25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_25to29.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_25to29.Location = New Point(1647, 2718)
        PrEP_CT_PrEPDistribution_25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_25to29.Name = "PrEP_CT_PrEPDistribution_25to29"
        PrEP_CT_PrEPDistribution_25to29.ReadOnly = True
        PrEP_CT_PrEPDistribution_25to29.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_25to29.TabIndex = 21179
        PrEP_CT_PrEPDistribution_25to29.TabStop = False
        PrEP_CT_PrEPDistribution_25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_20to24
        '
        PrEP_CT_PrEPDistribution_20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_20to24.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_20to24.Location = New Point(1485, 2718)
        PrEP_CT_PrEPDistribution_20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_20to24.Name = "PrEP_CT_PrEPDistribution_20to24"
        PrEP_CT_PrEPDistribution_20to24.ReadOnly = True
        PrEP_CT_PrEPDistribution_20to24.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_20to24.TabIndex = 21180
        PrEP_CT_PrEPDistribution_20to24.TabStop = False
        PrEP_CT_PrEPDistribution_20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PrEPDistribution_15to19
        '
        PrEP_CT_PrEPDistribution_15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PrEPDistribution_15to19.BackColor = SystemColors.Info
        PrEP_CT_PrEPDistribution_15to19.Location = New Point(1323, 2718)
        PrEP_CT_PrEPDistribution_15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PrEPDistribution_15to19.Name = "PrEP_CT_PrEPDistribution_15to19"
        PrEP_CT_PrEPDistribution_15to19.ReadOnly = True
        PrEP_CT_PrEPDistribution_15to19.Size = New Size(144, 46)
        PrEP_CT_PrEPDistribution_15to19.TabIndex = 21181
        PrEP_CT_PrEPDistribution_15to19.TabStop = False
        PrEP_CT_PrEPDistribution_15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed50Plus
        '
        PrEP_CT_Bfeed50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed50Plus.Location = New Point(2457, 2637)
        PrEP_CT_Bfeed50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed50Plus.Name = "PrEP_CT_Bfeed50Plus"
        PrEP_CT_Bfeed50Plus.ReadOnly = True
        PrEP_CT_Bfeed50Plus.Size = New Size(144, 46)
        PrEP_CT_Bfeed50Plus.TabIndex = 22712
        PrEP_CT_Bfeed50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed45to49
        '
        PrEP_CT_Bfeed45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed45to49.Location = New Point(2295, 2637)
        PrEP_CT_Bfeed45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed45to49.Name = "PrEP_CT_Bfeed45to49"
        PrEP_CT_Bfeed45to49.ReadOnly = True
        PrEP_CT_Bfeed45to49.Size = New Size(144, 46)
        PrEP_CT_Bfeed45to49.TabIndex = 22711
        PrEP_CT_Bfeed45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed40to44
        '
        PrEP_CT_Bfeed40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed40to44.Location = New Point(2133, 2637)
        PrEP_CT_Bfeed40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed40to44.Name = "PrEP_CT_Bfeed40to44"
        PrEP_CT_Bfeed40to44.ReadOnly = True
        PrEP_CT_Bfeed40to44.Size = New Size(144, 46)
        PrEP_CT_Bfeed40to44.TabIndex = 22710
        PrEP_CT_Bfeed40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed35to39
        '
        PrEP_CT_Bfeed35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed35to39.Location = New Point(1971, 2637)
        PrEP_CT_Bfeed35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed35to39.Name = "PrEP_CT_Bfeed35to39"
        PrEP_CT_Bfeed35to39.ReadOnly = True
        PrEP_CT_Bfeed35to39.Size = New Size(144, 46)
        PrEP_CT_Bfeed35to39.TabIndex = 22709
        PrEP_CT_Bfeed35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed30to34
        '
        PrEP_CT_Bfeed30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed30to34.Location = New Point(1809, 2637)
        PrEP_CT_Bfeed30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed30to34.Name = "PrEP_CT_Bfeed30to34"
        PrEP_CT_Bfeed30to34.ReadOnly = True
        PrEP_CT_Bfeed30to34.Size = New Size(144, 46)
        PrEP_CT_Bfeed30to34.TabIndex = 22708
        PrEP_CT_Bfeed30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed25to29
        '
        PrEP_CT_Bfeed25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed25to29.Location = New Point(1647, 2637)
        PrEP_CT_Bfeed25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed25to29.Name = "PrEP_CT_Bfeed25to29"
        PrEP_CT_Bfeed25to29.ReadOnly = True
        PrEP_CT_Bfeed25to29.Size = New Size(144, 46)
        PrEP_CT_Bfeed25to29.TabIndex = 22707
        PrEP_CT_Bfeed25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed20to24
        '
        PrEP_CT_Bfeed20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed20to24.Location = New Point(1485, 2637)
        PrEP_CT_Bfeed20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed20to24.Name = "PrEP_CT_Bfeed20to24"
        PrEP_CT_Bfeed20to24.ReadOnly = True
        PrEP_CT_Bfeed20to24.Size = New Size(144, 46)
        PrEP_CT_Bfeed20to24.TabIndex = 22706
        PrEP_CT_Bfeed20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Bfeed15to19
        '
        PrEP_CT_Bfeed15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Bfeed15to19.BackColor = SystemColors.HighlightText
        PrEP_CT_Bfeed15to19.Location = New Point(1323, 2637)
        PrEP_CT_Bfeed15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Bfeed15to19.Name = "PrEP_CT_Bfeed15to19"
        PrEP_CT_Bfeed15to19.ReadOnly = True
        PrEP_CT_Bfeed15to19.Size = New Size(144, 46)
        PrEP_CT_Bfeed15to19.TabIndex = 22705
        PrEP_CT_Bfeed15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg50Plus
        '
        PrEP_CT_Preg50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg50Plus.Location = New Point(2457, 2556)
        PrEP_CT_Preg50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg50Plus.Name = "PrEP_CT_Preg50Plus"
        PrEP_CT_Preg50Plus.ReadOnly = True
        PrEP_CT_Preg50Plus.Size = New Size(144, 46)
        PrEP_CT_Preg50Plus.TabIndex = 22704
        PrEP_CT_Preg50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg45to49
        '
        PrEP_CT_Preg45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg45to49.Location = New Point(2295, 2556)
        PrEP_CT_Preg45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg45to49.Name = "PrEP_CT_Preg45to49"
        PrEP_CT_Preg45to49.ReadOnly = True
        PrEP_CT_Preg45to49.Size = New Size(144, 46)
        PrEP_CT_Preg45to49.TabIndex = 22703
        PrEP_CT_Preg45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg40to44
        '
        PrEP_CT_Preg40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg40to44.Location = New Point(2133, 2556)
        PrEP_CT_Preg40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg40to44.Name = "PrEP_CT_Preg40to44"
        PrEP_CT_Preg40to44.ReadOnly = True
        PrEP_CT_Preg40to44.Size = New Size(144, 46)
        PrEP_CT_Preg40to44.TabIndex = 22702
        PrEP_CT_Preg40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg35to39
        '
        PrEP_CT_Preg35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg35to39.Location = New Point(1971, 2556)
        PrEP_CT_Preg35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg35to39.Name = "PrEP_CT_Preg35to39"
        PrEP_CT_Preg35to39.ReadOnly = True
        PrEP_CT_Preg35to39.Size = New Size(144, 46)
        PrEP_CT_Preg35to39.TabIndex = 22701
        PrEP_CT_Preg35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg30to34
        '
        PrEP_CT_Preg30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg30to34.Location = New Point(1809, 2556)
        PrEP_CT_Preg30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg30to34.Name = "PrEP_CT_Preg30to34"
        PrEP_CT_Preg30to34.ReadOnly = True
        PrEP_CT_Preg30to34.Size = New Size(144, 46)
        PrEP_CT_Preg30to34.TabIndex = 22700
        PrEP_CT_Preg30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg25to29
        '
        PrEP_CT_Preg25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg25to29.Location = New Point(1647, 2556)
        PrEP_CT_Preg25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg25to29.Name = "PrEP_CT_Preg25to29"
        PrEP_CT_Preg25to29.ReadOnly = True
        PrEP_CT_Preg25to29.Size = New Size(144, 46)
        PrEP_CT_Preg25to29.TabIndex = 22699
        PrEP_CT_Preg25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Preg15to19
        '
        PrEP_CT_Preg15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg15to19.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg15to19.Location = New Point(1323, 2556)
        PrEP_CT_Preg15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg15to19.Name = "PrEP_CT_Preg15to19"
        PrEP_CT_Preg15to19.ReadOnly = True
        PrEP_CT_Preg15to19.Size = New Size(144, 46)
        PrEP_CT_Preg15to19.TabIndex = 22697
        PrEP_CT_Preg15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_50Plus
        '
        PrEP_CT_PregBFeed_50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_50Plus.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_50Plus.Location = New Point(2457, 2475)
        PrEP_CT_PregBFeed_50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_50Plus.Name = "PrEP_CT_PregBFeed_50Plus"
        PrEP_CT_PregBFeed_50Plus.ReadOnly = True
        PrEP_CT_PregBFeed_50Plus.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_50Plus.TabIndex = 21174
        PrEP_CT_PregBFeed_50Plus.TabStop = False
        PrEP_CT_PregBFeed_50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_45to49
        '
        PrEP_CT_PregBFeed_45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_45to49.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_45to49.Location = New Point(2295, 2475)
        PrEP_CT_PregBFeed_45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_45to49.Name = "PrEP_CT_PregBFeed_45to49"
        PrEP_CT_PregBFeed_45to49.ReadOnly = True
        PrEP_CT_PregBFeed_45to49.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_45to49.TabIndex = 21175
        PrEP_CT_PregBFeed_45to49.TabStop = False
        PrEP_CT_PregBFeed_45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_40to44
        '
        PrEP_CT_PregBFeed_40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_40to44.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_40to44.Location = New Point(2133, 2475)
        PrEP_CT_PregBFeed_40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_40to44.Name = "PrEP_CT_PregBFeed_40to44"
        PrEP_CT_PregBFeed_40to44.ReadOnly = True
        PrEP_CT_PregBFeed_40to44.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_40to44.TabIndex = 21176
        PrEP_CT_PregBFeed_40to44.TabStop = False
        PrEP_CT_PregBFeed_40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_35to39
        '
        PrEP_CT_PregBFeed_35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_35to39.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_35to39.Location = New Point(1971, 2475)
        PrEP_CT_PregBFeed_35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_35to39.Name = "PrEP_CT_PregBFeed_35to39"
        PrEP_CT_PregBFeed_35to39.ReadOnly = True
        PrEP_CT_PregBFeed_35to39.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_35to39.TabIndex = 21177
        PrEP_CT_PregBFeed_35to39.TabStop = False
        PrEP_CT_PregBFeed_35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_30to34
        '
        PrEP_CT_PregBFeed_30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_30to34.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_30to34.Location = New Point(1809, 2475)
        PrEP_CT_PregBFeed_30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_30to34.Name = "PrEP_CT_PregBFeed_30to34"
        PrEP_CT_PregBFeed_30to34.ReadOnly = True
        PrEP_CT_PregBFeed_30to34.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_30to34.TabIndex = 21178
        PrEP_CT_PregBFeed_30to34.TabStop = False
        PrEP_CT_PregBFeed_30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_25to29
        '
        PrEP_CT_PregBFeed_25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_25to29.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_25to29.Location = New Point(1647, 2475)
        PrEP_CT_PregBFeed_25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_25to29.Name = "PrEP_CT_PregBFeed_25to29"
        PrEP_CT_PregBFeed_25to29.ReadOnly = True
        PrEP_CT_PregBFeed_25to29.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_25to29.TabIndex = 21179
        PrEP_CT_PregBFeed_25to29.TabStop = False
        PrEP_CT_PregBFeed_25to29.TextAlign = HorizontalAlignment.Center
        '
        'Label335
        '
        Label335.AutoSize = True
        Label335.Dock = DockStyle.Fill
        Label335.Location = New Point(1019, 2873)
        Label335.Margin = New Padding(5, 0, 5, 0)
        Label335.Name = "Label335"
        Label335.Size = New Size(289, 79)
        Label335.TabIndex = 21170
        Label335.Text = "Female"
        Label335.TextAlign = ContentAlignment.MiddleRight
        '
        'Label336
        '
        Label336.AutoSize = True
        Label336.Dock = DockStyle.Fill
        Label336.Location = New Point(1019, 2792)
        Label336.Margin = New Padding(5, 0, 5, 0)
        Label336.Name = "Label336"
        Label336.Size = New Size(289, 79)
        Label336.TabIndex = 21171
        Label336.Text = "Male"
        Label336.TextAlign = ContentAlignment.MiddleRight
        '
        'PrEP_CT_Preg20to24
        '
        PrEP_CT_Preg20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Preg20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_Preg20to24.Location = New Point(1485, 2556)
        PrEP_CT_Preg20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Preg20to24.Name = "PrEP_CT_Preg20to24"
        PrEP_CT_Preg20to24.ReadOnly = True
        PrEP_CT_Preg20to24.Size = New Size(144, 46)
        PrEP_CT_Preg20to24.TabIndex = 22698
        PrEP_CT_Preg20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_20to24
        '
        PrEP_CT_PregBFeed_20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_20to24.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_20to24.Location = New Point(1485, 2475)
        PrEP_CT_PregBFeed_20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_20to24.Name = "PrEP_CT_PregBFeed_20to24"
        PrEP_CT_PregBFeed_20to24.ReadOnly = True
        PrEP_CT_PregBFeed_20to24.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_20to24.TabIndex = 21170
        PrEP_CT_PregBFeed_20to24.TabStop = False
        PrEP_CT_PregBFeed_20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_PregBFeed_15to19
        '
        PrEP_CT_PregBFeed_15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_PregBFeed_15to19.BackColor = SystemColors.Info
        PrEP_CT_PregBFeed_15to19.Location = New Point(1323, 2475)
        PrEP_CT_PregBFeed_15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_PregBFeed_15to19.Name = "PrEP_CT_PregBFeed_15to19"
        PrEP_CT_PregBFeed_15to19.ReadOnly = True
        PrEP_CT_PregBFeed_15to19.Size = New Size(144, 46)
        PrEP_CT_PregBFeed_15to19.TabIndex = 21171
        PrEP_CT_PregBFeed_15to19.TabStop = False
        PrEP_CT_PregBFeed_15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F50Plus
        '
        PrEP_CT_OtherTest_F50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F50Plus.Location = New Point(2457, 2394)
        PrEP_CT_OtherTest_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F50Plus.Name = "PrEP_CT_OtherTest_F50Plus"
        PrEP_CT_OtherTest_F50Plus.ReadOnly = True
        PrEP_CT_OtherTest_F50Plus.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F50Plus.TabIndex = 22696
        PrEP_CT_OtherTest_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F45to49
        '
        PrEP_CT_OtherTest_F45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F45to49.Location = New Point(2295, 2394)
        PrEP_CT_OtherTest_F45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F45to49.Name = "PrEP_CT_OtherTest_F45to49"
        PrEP_CT_OtherTest_F45to49.ReadOnly = True
        PrEP_CT_OtherTest_F45to49.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F45to49.TabIndex = 22695
        PrEP_CT_OtherTest_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F40to44
        '
        PrEP_CT_OtherTest_F40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F40to44.Location = New Point(2133, 2394)
        PrEP_CT_OtherTest_F40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F40to44.Name = "PrEP_CT_OtherTest_F40to44"
        PrEP_CT_OtherTest_F40to44.ReadOnly = True
        PrEP_CT_OtherTest_F40to44.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F40to44.TabIndex = 22694
        PrEP_CT_OtherTest_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F35to39
        '
        PrEP_CT_OtherTest_F35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F35to39.Location = New Point(1971, 2394)
        PrEP_CT_OtherTest_F35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F35to39.Name = "PrEP_CT_OtherTest_F35to39"
        PrEP_CT_OtherTest_F35to39.ReadOnly = True
        PrEP_CT_OtherTest_F35to39.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F35to39.TabIndex = 22693
        PrEP_CT_OtherTest_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F30to34
        '
        PrEP_CT_OtherTest_F30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F30to34.Location = New Point(1809, 2394)
        PrEP_CT_OtherTest_F30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F30to34.Name = "PrEP_CT_OtherTest_F30to34"
        PrEP_CT_OtherTest_F30to34.ReadOnly = True
        PrEP_CT_OtherTest_F30to34.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F30to34.TabIndex = 22692
        PrEP_CT_OtherTest_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F25to29
        '
        PrEP_CT_OtherTest_F25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F25to29.Location = New Point(1647, 2394)
        PrEP_CT_OtherTest_F25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F25to29.Name = "PrEP_CT_OtherTest_F25to29"
        PrEP_CT_OtherTest_F25to29.ReadOnly = True
        PrEP_CT_OtherTest_F25to29.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F25to29.TabIndex = 22691
        PrEP_CT_OtherTest_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F20to24
        '
        PrEP_CT_OtherTest_F20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F20to24.Location = New Point(1485, 2394)
        PrEP_CT_OtherTest_F20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F20to24.Name = "PrEP_CT_OtherTest_F20to24"
        PrEP_CT_OtherTest_F20to24.ReadOnly = True
        PrEP_CT_OtherTest_F20to24.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F20to24.TabIndex = 22690
        PrEP_CT_OtherTest_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_F15to19
        '
        PrEP_CT_OtherTest_F15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_F15to19.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_F15to19.Location = New Point(1323, 2394)
        PrEP_CT_OtherTest_F15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_F15to19.Name = "PrEP_CT_OtherTest_F15to19"
        PrEP_CT_OtherTest_F15to19.ReadOnly = True
        PrEP_CT_OtherTest_F15to19.Size = New Size(144, 46)
        PrEP_CT_OtherTest_F15to19.TabIndex = 22689
        PrEP_CT_OtherTest_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M50Plus
        '
        PrEP_CT_OtherTest_M50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M50Plus.Location = New Point(2457, 2313)
        PrEP_CT_OtherTest_M50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M50Plus.Name = "PrEP_CT_OtherTest_M50Plus"
        PrEP_CT_OtherTest_M50Plus.ReadOnly = True
        PrEP_CT_OtherTest_M50Plus.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M50Plus.TabIndex = 22688
        PrEP_CT_OtherTest_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M45to49
        '
        PrEP_CT_OtherTest_M45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M45to49.Location = New Point(2295, 2313)
        PrEP_CT_OtherTest_M45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M45to49.Name = "PrEP_CT_OtherTest_M45to49"
        PrEP_CT_OtherTest_M45to49.ReadOnly = True
        PrEP_CT_OtherTest_M45to49.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M45to49.TabIndex = 22687
        PrEP_CT_OtherTest_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M40to44
        '
        PrEP_CT_OtherTest_M40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M40to44.Location = New Point(2133, 2313)
        PrEP_CT_OtherTest_M40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M40to44.Name = "PrEP_CT_OtherTest_M40to44"
        PrEP_CT_OtherTest_M40to44.ReadOnly = True
        PrEP_CT_OtherTest_M40to44.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M40to44.TabIndex = 22686
        PrEP_CT_OtherTest_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M35to39
        '
        PrEP_CT_OtherTest_M35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M35to39.Location = New Point(1971, 2313)
        PrEP_CT_OtherTest_M35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M35to39.Name = "PrEP_CT_OtherTest_M35to39"
        PrEP_CT_OtherTest_M35to39.ReadOnly = True
        PrEP_CT_OtherTest_M35to39.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M35to39.TabIndex = 22685
        PrEP_CT_OtherTest_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M30to34
        '
        PrEP_CT_OtherTest_M30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M30to34.Location = New Point(1809, 2313)
        PrEP_CT_OtherTest_M30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M30to34.Name = "PrEP_CT_OtherTest_M30to34"
        PrEP_CT_OtherTest_M30to34.ReadOnly = True
        PrEP_CT_OtherTest_M30to34.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M30to34.TabIndex = 22684
        PrEP_CT_OtherTest_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M25to29
        '
        PrEP_CT_OtherTest_M25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M25to29.Location = New Point(1647, 2313)
        PrEP_CT_OtherTest_M25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M25to29.Name = "PrEP_CT_OtherTest_M25to29"
        PrEP_CT_OtherTest_M25to29.ReadOnly = True
        PrEP_CT_OtherTest_M25to29.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M25to29.TabIndex = 22683
        PrEP_CT_OtherTest_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M20to24
        '
        PrEP_CT_OtherTest_M20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M20to24.Location = New Point(1485, 2313)
        PrEP_CT_OtherTest_M20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M20to24.Name = "PrEP_CT_OtherTest_M20to24"
        PrEP_CT_OtherTest_M20to24.ReadOnly = True
        PrEP_CT_OtherTest_M20to24.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M20to24.TabIndex = 22682
        PrEP_CT_OtherTest_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_OtherTest_M15to19
        '
        PrEP_CT_OtherTest_M15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_OtherTest_M15to19.BackColor = SystemColors.HighlightText
        PrEP_CT_OtherTest_M15to19.Location = New Point(1323, 2313)
        PrEP_CT_OtherTest_M15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_OtherTest_M15to19.Name = "PrEP_CT_OtherTest_M15to19"
        PrEP_CT_OtherTest_M15to19.ReadOnly = True
        PrEP_CT_OtherTest_M15to19.Size = New Size(144, 46)
        PrEP_CT_OtherTest_M15to19.TabIndex = 22681
        PrEP_CT_OtherTest_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F50Plus
        '
        PrEP_CT_Negative_F50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F50Plus.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F50Plus.Location = New Point(2457, 2232)
        PrEP_CT_Negative_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F50Plus.Name = "PrEP_CT_Negative_F50Plus"
        PrEP_CT_Negative_F50Plus.ReadOnly = True
        PrEP_CT_Negative_F50Plus.Size = New Size(144, 46)
        PrEP_CT_Negative_F50Plus.TabIndex = 22680
        PrEP_CT_Negative_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F45to49
        '
        PrEP_CT_Negative_F45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F45to49.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F45to49.Location = New Point(2295, 2232)
        PrEP_CT_Negative_F45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F45to49.Name = "PrEP_CT_Negative_F45to49"
        PrEP_CT_Negative_F45to49.ReadOnly = True
        PrEP_CT_Negative_F45to49.Size = New Size(144, 46)
        PrEP_CT_Negative_F45to49.TabIndex = 22679
        PrEP_CT_Negative_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F40to44
        '
        PrEP_CT_Negative_F40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F40to44.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F40to44.Location = New Point(2133, 2232)
        PrEP_CT_Negative_F40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F40to44.Name = "PrEP_CT_Negative_F40to44"
        PrEP_CT_Negative_F40to44.ReadOnly = True
        PrEP_CT_Negative_F40to44.Size = New Size(144, 46)
        PrEP_CT_Negative_F40to44.TabIndex = 22678
        PrEP_CT_Negative_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F35to39
        '
        PrEP_CT_Negative_F35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F35to39.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F35to39.Location = New Point(1971, 2232)
        PrEP_CT_Negative_F35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F35to39.Name = "PrEP_CT_Negative_F35to39"
        PrEP_CT_Negative_F35to39.ReadOnly = True
        PrEP_CT_Negative_F35to39.Size = New Size(144, 46)
        PrEP_CT_Negative_F35to39.TabIndex = 22677
        PrEP_CT_Negative_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F30to34
        '
        PrEP_CT_Negative_F30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F30to34.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F30to34.Location = New Point(1809, 2232)
        PrEP_CT_Negative_F30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F30to34.Name = "PrEP_CT_Negative_F30to34"
        PrEP_CT_Negative_F30to34.ReadOnly = True
        PrEP_CT_Negative_F30to34.Size = New Size(144, 46)
        PrEP_CT_Negative_F30to34.TabIndex = 22676
        PrEP_CT_Negative_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F25to29
        '
        PrEP_CT_Negative_F25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F25to29.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F25to29.Location = New Point(1647, 2232)
        PrEP_CT_Negative_F25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F25to29.Name = "PrEP_CT_Negative_F25to29"
        PrEP_CT_Negative_F25to29.ReadOnly = True
        PrEP_CT_Negative_F25to29.Size = New Size(144, 46)
        PrEP_CT_Negative_F25to29.TabIndex = 22675
        PrEP_CT_Negative_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F20to24
        '
        PrEP_CT_Negative_F20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_CT_Negative_F20to24.BackColor = SystemColors.HighlightText
        PrEP_CT_Negative_F20to24.Location = New Point(1485, 2232)
        PrEP_CT_Negative_F20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_CT_Negative_F20to24.Name = "PrEP_CT_Negative_F20to24"
        PrEP_CT_Negative_F20to24.ReadOnly = True
        PrEP_CT_Negative_F20to24.Size = New Size(144, 46)
        PrEP_CT_Negative_F20to24.TabIndex = 22674
        PrEP_CT_Negative_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_F15to19
        '
        PrEP_CT_Negative_F15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
    End Sub
End Class
