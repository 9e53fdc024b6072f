Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        PrEP_NEW_Community_MTotal.TabStop = False
        PrEP_NEW_Community_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Community_M15to19
        '
        PrEP_NEW_Community_M15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Community_M15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_Community_M15to19.Location = New Point(1323, 826)
        PrEP_NEW_Community_M15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Community_M15to19.Name = "PrEP_NEW_Community_M15to19"
        PrEP_NEW_Community_M15to19.ReadOnly = True
        PrEP_NEW_Community_M15to19.Size = New Size(144, 46)
        PrEP_NEW_Community_M15to19.TabIndex = 22569
        PrEP_NEW_Community_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Facility_FTotal
        '
        PrEP_NEW_Facility_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Facility_FTotal.BackColor = SystemColors.Info
        PrEP_NEW_Facility_FTotal.Location = New Point(2619, 745)
        PrEP_NEW_Facility_FTotal.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Facility_FTotal.Name = "PrEP_NEW_Facility_FTotal"
        PrEP_NEW_Facility_FTotal.Size = New Size(188, 46)
        PrEP_NEW_Facility_FTotal.TabIndex = 3956
        PrEP_NEW_Facility_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Facility_M15to19
        '
        PrEP_NEW_Facility_M15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Facility_M15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_Facility_M15to19.Location = New Point(1323, 664)
        PrEP_NEW_Facility_M15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Facility_M15to19.Name = "PrEP_NEW_Facility_M15to19"
        PrEP_NEW_Facility_M15to19.ReadOnly = True
        PrEP_NEW_Facility_M15to19.Size = New Size(144, 46)
        PrEP_NEW_Facility_M15to19.TabIndex = 22553
        PrEP_NEW_Facility_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_Total
        '
        PrEP_NEW_PrEPDistribution_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_Total.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_Total.Location = New Point(2619, 583)
        PrEP_NEW_PrEPDistribution_Total.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_Total.Name = "PrEP_NEW_PrEPDistribution_Total"
        PrEP_NEW_PrEPDistribution_Total.Size = New Size(188, 46)
        PrEP_NEW_PrEPDistribution_Total.TabIndex = 3954
        PrEP_NEW_PrEPDistribution_Total.TabStop = False
        PrEP_NEW_PrEPDistribution_Total.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_BfeedTotal
        '
        PrEP_NEW_BfeedTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_BfeedTotal.BackColor = SystemColors.Info
        PrEP_NEW_BfeedTotal.Location = New Point(2619, 502)
        PrEP_NEW_BfeedTotal.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_BfeedTotal.Name = "PrEP_NEW_BfeedTotal"
        PrEP_NEW_BfeedTotal.Size = New Size(188, 46)
        PrEP_NEW_BfeedTotal.TabIndex = 3953
        PrEP_NEW_BfeedTotal.TabStop = False
        PrEP_NEW_BfeedTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregTotal
        '
        PrEP_NEW_PregTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregTotal.BackColor = SystemColors.Info
        PrEP_NEW_PregTotal.Location = New Point(2619, 421)
        PrEP_NEW_PregTotal.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregTotal.Name = "PrEP_NEW_PregTotal"
        PrEP_NEW_PregTotal.Size = New Size(188, 46)
        PrEP_NEW_PregTotal.TabIndex = 3952
        PrEP_NEW_PregTotal.TabStop = False
        PrEP_NEW_PregTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_Total
        '
        PrEP_NEW_PregBFeed_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_Total.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_Total.Location = New Point(2619, 340)
        PrEP_NEW_PregBFeed_Total.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_Total.Name = "PrEP_NEW_PregBFeed_Total"
        PrEP_NEW_PregBFeed_Total.Size = New Size(188, 46)
        PrEP_NEW_PregBFeed_Total.TabIndex = 3951
        PrEP_NEW_PregBFeed_Total.TabStop = False
        PrEP_NEW_PregBFeed_Total.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_FTotal
        '
        PrEP_NEW_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_FTotal.BackColor = SystemColors.Info
        PrEP_NEW_FTotal.Location = New Point(2619, 259)
        PrEP_NEW_FTotal.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_FTotal.Name = "PrEP_NEW_FTotal"
        PrEP_NEW_FTotal.Size = New Size(188, 46)
        PrEP_NEW_FTotal.TabIndex = 3950
        PrEP_NEW_FTotal.TabStop = False
        PrEP_NEW_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_MTotal
        '
        PrEP_NEW_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_MTotal.BackColor = SystemColors.Info
        PrEP_NEW_MTotal.Location = New Point(2619, 178)
        PrEP_NEW_MTotal.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_MTotal.Name = "PrEP_NEW_MTotal"
        PrEP_NEW_MTotal.Size = New Size(188, 46)
        PrEP_NEW_MTotal.TabIndex = 3949
        PrEP_NEW_MTotal.TabStop = False
        PrEP_NEW_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Total
        '
        PrEP_NEW_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Total.BackColor = SystemColors.Info
        PrEP_NEW_Total.Location = New Point(2619, 97)
        PrEP_NEW_Total.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Total.Name = "PrEP_NEW_Total"
        PrEP_NEW_Total.Size = New Size(188, 46)
        PrEP_NEW_Total.TabIndex = 3947
        PrEP_NEW_Total.TabStop = False
        PrEP_NEW_Total.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F30to34
        '
        PrEP_NEW_Injectable_F30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Injectable_F30to34.BackColor = SystemColors.HighlightText
        PrEP_NEW_Injectable_F30to34.Location = New Point(1809, 1312)
        PrEP_NEW_Injectable_F30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Injectable_F30to34.Name = "PrEP_NEW_Injectable_F30to34"
        PrEP_NEW_Injectable_F30to34.ReadOnly = True
        PrEP_NEW_Injectable_F30to34.Size = New Size(144, 46)
        PrEP_NEW_Injectable_F30to34.TabIndex = 22612
        PrEP_NEW_Injectable_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'Label369
        '
        Label369.AutoSize = True
        Label369.BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label369.Dock = DockStyle.Fill
        Label369.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label369.Location = New Point(2, 333)
        Label369.Margin = New Padding(0)
        Label369.Name = "Label369"
        TableLayoutPanel_PrEP.SetRowSpan(Label369, 3)
        Label369.Size = New Size(107, 241)
        Label369.TabIndex = 252
        Label369.Text = "1.1"
        Label369.TextAlign = ContentAlignment.MiddleCenter
        '
        'PrEP_NEW_M50Plus
        '
        PrEP_NEW_M50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M50Plus.BackColor = SystemColors.HighlightText
        PrEP_NEW_M50Plus.Location = New Point(2457, 178)
        PrEP_NEW_M50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M50Plus.Name = "PrEP_NEW_M50Plus"
        PrEP_NEW_M50Plus.ReadOnly = True
        PrEP_NEW_M50Plus.Size = New Size(144, 46)
        PrEP_NEW_M50Plus.TabIndex = 22528
        PrEP_NEW_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M45to49
        '
        PrEP_NEW_M45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M45to49.BackColor = SystemColors.HighlightText
        PrEP_NEW_M45to49.Location = New Point(2295, 178)
        PrEP_NEW_M45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M45to49.Name = "PrEP_NEW_M45to49"
        PrEP_NEW_M45to49.ReadOnly = True
        PrEP_NEW_M45to49.Size = New Size(144, 46)
        PrEP_NEW_M45to49.TabIndex = 22527
        PrEP_NEW_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M40to44
        '
        PrEP_NEW_M40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M40to44.BackColor = SystemColors.HighlightText
        PrEP_NEW_M40to44.Location = New Point(2133, 178)
        PrEP_NEW_M40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M40to44.Name = "PrEP_NEW_M40to44"
        PrEP_NEW_M40to44.ReadOnly = True
        PrEP_NEW_M40to44.Size = New Size(144, 46)
        PrEP_NEW_M40to44.TabIndex = 22526
        PrEP_NEW_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M35to39
        '
        PrEP_NEW_M35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M35to39.BackColor = SystemColors.HighlightText
        PrEP_NEW_M35to39.Location = New Point(1971, 178)
        PrEP_NEW_M35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M35to39.Name = "PrEP_NEW_M35to39"
        PrEP_NEW_M35to39.ReadOnly = True
        PrEP_NEW_M35to39.Size = New Size(144, 46)
        PrEP_NEW_M35to39.TabIndex = 22525
        PrEP_NEW_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M30to34
        '
        PrEP_NEW_M30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M30to34.BackColor = SystemColors.HighlightText
        PrEP_NEW_M30to34.Location = New Point(1809, 178)
        PrEP_NEW_M30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M30to34.Name = "PrEP_NEW_M30to34"
        PrEP_NEW_M30to34.ReadOnly = True
        PrEP_NEW_M30to34.Size = New Size(144, 46)
        PrEP_NEW_M30to34.TabIndex = 22524
        PrEP_NEW_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M25to29
        '
        PrEP_NEW_M25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M25to29.BackColor = SystemColors.HighlightText
        PrEP_NEW_M25to29.Location = New Point(1647, 178)
        PrEP_NEW_M25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M25to29.Name = "PrEP_NEW_M25to29"
        PrEP_NEW_M25to29.ReadOnly = True
        PrEP_NEW_M25to29.Size = New Size(144, 46)
        PrEP_NEW_M25to29.TabIndex = 22523
        PrEP_NEW_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M20to24
        '
        PrEP_NEW_M20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M20to24.BackColor = SystemColors.HighlightText
        PrEP_NEW_M20to24.Location = New Point(1485, 178)
        PrEP_NEW_M20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M20to24.Name = "PrEP_NEW_M20to24"
        PrEP_NEW_M20to24.ReadOnly = True
        PrEP_NEW_M20to24.Size = New Size(144, 46)
        PrEP_NEW_M20to24.TabIndex = 22522
        PrEP_NEW_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F50Plus
        '
        PrEP_NEW_F50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F50Plus.BackColor = SystemColors.HighlightText
        PrEP_NEW_F50Plus.Location = New Point(2457, 259)
        PrEP_NEW_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F50Plus.Name = "PrEP_NEW_F50Plus"
        PrEP_NEW_F50Plus.ReadOnly = True
        PrEP_NEW_F50Plus.Size = New Size(144, 46)
        PrEP_NEW_F50Plus.TabIndex = 22536
        PrEP_NEW_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F45to49
        '
        PrEP_NEW_F45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F45to49.BackColor = SystemColors.HighlightText
        PrEP_NEW_F45to49.Location = New Point(2295, 259)
        PrEP_NEW_F45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F45to49.Name = "PrEP_NEW_F45to49"
        PrEP_NEW_F45to49.ReadOnly = True
        PrEP_NEW_F45to49.Size = New Size(144, 46)
        PrEP_NEW_F45to49.TabIndex = 22535
        PrEP_NEW_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F40to44
        '
        PrEP_NEW_F40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F40to44.BackColor = SystemColors.HighlightText
        PrEP_NEW_F40to44.Location = New Point(2133, 259)
        PrEP_NEW_F40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F40to44.Name = "PrEP_NEW_F40to44"
        PrEP_NEW_F40to44.ReadOnly = True
        PrEP_NEW_F40to44.Size = New Size(144, 46)
        PrEP_NEW_F40to44.TabIndex = 22534
        PrEP_NEW_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F35to39
        '
        PrEP_NEW_F35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F35to39.BackColor = SystemColors.HighlightText
        PrEP_NEW_F35to39.Location = New Point(1971, 259)
        PrEP_NEW_F35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F35to39.Name = "PrEP_NEW_F35to39"
        PrEP_NEW_F35to39.ReadOnly = True
        PrEP_NEW_F35to39.Size = New Size(144, 46)
        PrEP_NEW_F35to39.TabIndex = 22533
        PrEP_NEW_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F30to34
        '
        PrEP_NEW_F30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F30to34.BackColor = SystemColors.HighlightText
        PrEP_NEW_F30to34.Location = New Point(1809, 259)
        PrEP_NEW_F30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F30to34.Name = "PrEP_NEW_F30to34"
        PrEP_NEW_F30to34.ReadOnly = True
        PrEP_NEW_F30to34.Size = New Size(144, 46)
        PrEP_NEW_F30to34.TabIndex = 22532
        PrEP_NEW_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_50Plus
        '
        PrEP_NEW_PregBFeed_50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_50Plus.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_50Plus.Location = New Point(2457, 340)
        PrEP_NEW_PregBFeed_50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_50Plus.Name = "PrEP_NEW_PregBFeed_50Plus"
        PrEP_NEW_PregBFeed_50Plus.ReadOnly = True
        PrEP_NEW_PregBFeed_50Plus.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_50Plus.TabIndex = 21040
        PrEP_NEW_PregBFeed_50Plus.TabStop = False
        PrEP_NEW_PregBFeed_50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_45to49
        '
        PrEP_NEW_PregBFeed_45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_45to49.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_45to49.Location = New Point(2295, 340)
        PrEP_NEW_PregBFeed_45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_45to49.Name = "PrEP_NEW_PregBFeed_45to49"
        PrEP_NEW_PregBFeed_45to49.ReadOnly = True
        PrEP_NEW_PregBFeed_45to49.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_45to49.TabIndex = 21039
        PrEP_NEW_PregBFeed_45to49.TabStop = False
        PrEP_NEW_PregBFeed_45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_40to44
        '
        PrEP_NEW_PregBFeed_40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_40to44.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_40to44.Location = New Point(2133, 340)
        PrEP_NEW_PregBFeed_40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_40to44.Name = "PrEP_NEW_PregBFeed_40to44"
        PrEP_NEW_PregBFeed_40to44.ReadOnly = True
        PrEP_NEW_PregBFeed_40to44.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_40to44.TabIndex = 21038
        PrEP_NEW_PregBFeed_40to44.TabStop = False
        PrEP_NEW_PregBFeed_40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F25to29
        '
        PrEP_NEW_F25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F25to29.BackColor = SystemColors.HighlightText
        PrEP_NEW_F25to29.Location = New Point(1647, 259)
        PrEP_NEW_F25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F25to29.Name = "PrEP_NEW_F25to29"
        PrEP_NEW_F25to29.ReadOnly = True
        PrEP_NEW_F25to29.Size = New Size(144, 46)
        PrEP_NEW_F25to29.TabIndex = 22531
        PrEP_NEW_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_35to39
        '
        PrEP_NEW_PregBFeed_35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_35to39.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_35to39.Location = New Point(1971, 340)
        PrEP_NEW_PregBFeed_35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_35to39.Name = "PrEP_NEW_PregBFeed_35to39"
        PrEP_NEW_PregBFeed_35to39.ReadOnly = True
        PrEP_NEW_PregBFeed_35to39.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_35to39.TabIndex = 21037
        PrEP_NEW_PregBFeed_35to39.TabStop = False
        PrEP_NEW_PregBFeed_35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_30to34
        '
        PrEP_NEW_PregBFeed_30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_30to34.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_30to34.Location = New Point(1809, 340)
        PrEP_NEW_PregBFeed_30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_30to34.Name = "PrEP_NEW_PregBFeed_30to34"
        PrEP_NEW_PregBFeed_30to34.ReadOnly = True
        PrEP_NEW_PregBFeed_30to34.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_30to34.TabIndex = 21036
        PrEP_NEW_PregBFeed_30to34.TabStop = False
        PrEP_NEW_PregBFeed_30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_25to29
        '
        PrEP_NEW_PregBFeed_25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_25to29.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_25to29.Location = New Point(1647, 340)
        PrEP_NEW_PregBFeed_25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_25to29.Name = "PrEP_NEW_PregBFeed_25to29"
        PrEP_NEW_PregBFeed_25to29.ReadOnly = True
        PrEP_NEW_PregBFeed_25to29.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_25to29.TabIndex = 21035
        PrEP_NEW_PregBFeed_25to29.TabStop = False
        PrEP_NEW_PregBFeed_25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_20to24
        '
        PrEP_NEW_PregBFeed_20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_20to24.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_20to24.Location = New Point(1485, 340)
        PrEP_NEW_PregBFeed_20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_20to24.Name = "PrEP_NEW_PregBFeed_20to24"
        PrEP_NEW_PregBFeed_20to24.ReadOnly = True
        PrEP_NEW_PregBFeed_20to24.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_20to24.TabIndex = 21034
        PrEP_NEW_PregBFeed_20to24.TabStop = False
        PrEP_NEW_PregBFeed_20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg50Plus
        '
        PrEP_NEW_Preg50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg50Plus.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg50Plus.Location = New Point(2457, 421)
        PrEP_NEW_Preg50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg50Plus.Name = "PrEP_NEW_Preg50Plus"
        PrEP_NEW_Preg50Plus.ReadOnly = True
        PrEP_NEW_Preg50Plus.Size = New Size(144, 46)
        PrEP_NEW_Preg50Plus.TabIndex = 22544
        PrEP_NEW_Preg50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg45to49
        '
        PrEP_NEW_Preg45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg45to49.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg45to49.Location = New Point(2295, 421)
        PrEP_NEW_Preg45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg45to49.Name = "PrEP_NEW_Preg45to49"
        PrEP_NEW_Preg45to49.ReadOnly = True
        PrEP_NEW_Preg45to49.Size = New Size(144, 46)
        PrEP_NEW_Preg45to49.TabIndex = 22543
        PrEP_NEW_Preg45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg40to44
        '
        PrEP_NEW_Preg40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg40to44.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg40to44.Location = New Point(2133, 421)
        PrEP_NEW_Preg40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg40to44.Name = "PrEP_NEW_Preg40to44"
        PrEP_NEW_Preg40to44.ReadOnly = True
        PrEP_NEW_Preg40to44.Size = New Size(144, 46)
        PrEP_NEW_Preg40to44.TabIndex = 22542
        PrEP_NEW_Preg40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg35to39
        '
        PrEP_NEW_Preg35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg35to39.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg35to39.Location = New Point(1971, 421)
        PrEP_NEW_Preg35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg35to39.Name = "PrEP_NEW_Preg35to39"
        PrEP_NEW_Preg35to39.ReadOnly = True
        PrEP_NEW_Preg35to39.Size = New Size(144, 46)
        PrEP_NEW_Preg35to39.TabIndex = 22541
        PrEP_NEW_Preg35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg30to34
        '
        PrEP_NEW_Preg30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg30to34.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg30to34.Location = New Point(1809, 421)
        PrEP_NEW_Preg30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg30to34.Name = "PrEP_NEW_Preg30to34"
        PrEP_NEW_Preg30to34.ReadOnly = True
        PrEP_NEW_Preg30to34.Size = New Size(144, 46)
        PrEP_NEW_Preg30to34.TabIndex = 22540
        PrEP_NEW_Preg30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg25to29
        '
        PrEP_NEW_Preg25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg25to29.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg25to29.Location = New Point(1647, 421)
        PrEP_NEW_Preg25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg25to29.Name = "PrEP_NEW_Preg25to29"
        PrEP_NEW_Preg25to29.ReadOnly = True
        PrEP_NEW_Preg25to29.Size = New Size(144, 46)
        PrEP_NEW_Preg25to29.TabIndex = 22539
        PrEP_NEW_Preg25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg20to24
        '
        PrEP_NEW_Preg20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg20to24.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg20to24.Location = New Point(1485, 421)
        PrEP_NEW_Preg20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg20to24.Name = "PrEP_NEW_Preg20to24"
        PrEP_NEW_Preg20to24.ReadOnly = True
        PrEP_NEW_Preg20to24.Size = New Size(144, 46)
        PrEP_NEW_Preg20to24.TabIndex = 22538
        PrEP_NEW_Preg20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed50Plus
        '
        PrEP_NEW_Bfeed50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed50Plus.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed50Plus.Location = New Point(2457, 502)
        PrEP_NEW_Bfeed50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed50Plus.Name = "PrEP_NEW_Bfeed50Plus"
        PrEP_NEW_Bfeed50Plus.ReadOnly = True
        PrEP_NEW_Bfeed50Plus.Size = New Size(144, 46)
        PrEP_NEW_Bfeed50Plus.TabIndex = 22552
        PrEP_NEW_Bfeed50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed45to49
        '
        PrEP_NEW_Bfeed45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed45to49.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed45to49.Location = New Point(2295, 502)
        PrEP_NEW_Bfeed45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed45to49.Name = "PrEP_NEW_Bfeed45to49"
        PrEP_NEW_Bfeed45to49.ReadOnly = True
        PrEP_NEW_Bfeed45to49.Size = New Size(144, 46)
        PrEP_NEW_Bfeed45to49.TabIndex = 22551
        PrEP_NEW_Bfeed45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed40to44
        '
        PrEP_NEW_Bfeed40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed40to44.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed40to44.Location = New Point(2133, 502)
        PrEP_NEW_Bfeed40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed40to44.Name = "PrEP_NEW_Bfeed40to44"
        PrEP_NEW_Bfeed40to44.ReadOnly = True
        PrEP_NEW_Bfeed40to44.Size = New Size(144, 46)
        PrEP_NEW_Bfeed40to44.TabIndex = 22550
        PrEP_NEW_Bfeed40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed35to39
        '
        PrEP_NEW_Bfeed35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed35to39.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed35to39.Location = New Point(1971, 502)
        PrEP_NEW_Bfeed35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed35to39.Name = "PrEP_NEW_Bfeed35to39"
        PrEP_NEW_Bfeed35to39.ReadOnly = True
        PrEP_NEW_Bfeed35to39.Size = New Size(144, 46)
        PrEP_NEW_Bfeed35to39.TabIndex = 22549
        PrEP_NEW_Bfeed35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed30to34
        '
        PrEP_NEW_Bfeed30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed30to34.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed30to34.Location = New Point(1809, 502)
        PrEP_NEW_Bfeed30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed30to34.Name = "PrEP_NEW_Bfeed30to34"
        PrEP_NEW_Bfeed30to34.ReadOnly = True
        PrEP_NEW_Bfeed30to34.Size = New Size(144, 46)
        PrEP_NEW_Bfeed30to34.TabIndex = 22548
        PrEP_NEW_Bfeed30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed25to29
        '
        PrEP_NEW_Bfeed25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed25to29.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed25to29.Location = New Point(1647, 502)
        PrEP_NEW_Bfeed25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed25to29.Name = "PrEP_NEW_Bfeed25to29"
        PrEP_NEW_Bfeed25to29.ReadOnly = True
        PrEP_NEW_Bfeed25to29.Size = New Size(144, 46)
        PrEP_NEW_Bfeed25to29.TabIndex = 22547
        PrEP_NEW_Bfeed25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed20to24
        '
        PrEP_NEW_Bfeed20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed20to24.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed20to24.Location = New Point(1485, 502)
        PrEP_NEW_Bfeed20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed20to24.Name = "PrEP_NEW_Bfeed20to24"
        PrEP_NEW_Bfeed20to24.ReadOnly = True
        PrEP_NEW_Bfeed20to24.Size = New Size(144, 46)
        PrEP_NEW_Bfeed20to24.TabIndex = 22546
        PrEP_NEW_Bfeed20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_50Plus
        '
        PrEP_NEW_PrEPDistribution_50Plus.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_50Plus.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_50Plus.Location = New Point(2457, 583)
        PrEP_NEW_PrEPDistribution_50Plus.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_50Plus.Name = "PrEP_NEW_PrEPDistribution_50Plus"
        PrEP_NEW_PrEPDistribution_50Plus.ReadOnly = True
        PrEP_NEW_PrEPDistribution_50Plus.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_50Plus.TabIndex = 21064
        PrEP_NEW_PrEPDistribution_50Plus.TabStop = False
        PrEP_NEW_PrEPDistribution_50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_45to49
        '
        PrEP_NEW_PrEPDistribution_45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_45to49.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_45to49.Location = New Point(2295, 583)
        PrEP_NEW_PrEPDistribution_45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_45to49.Name = "PrEP_NEW_PrEPDistribution_45to49"
        PrEP_NEW_PrEPDistribution_45to49.ReadOnly = True
        PrEP_NEW_PrEPDistribution_45to49.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_45to49.TabIndex = 21063
        PrEP_NEW_PrEPDistribution_45to49.TabStop = False
        PrEP_NEW_PrEPDistribution_45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_40to44
        '
        PrEP_NEW_PrEPDistribution_40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_40to44.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_40to44.Location = New Point(2133, 583)
        PrEP_NEW_PrEPDistribution_40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_40to44.Name = "PrEP_NEW_PrEPDistribution_40to44"
        PrEP_NEW_PrEPDistribution_40to44.ReadOnly = True
        PrEP_NEW_PrEPDistribution_40to44.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_40to44.TabIndex = 21062
        PrEP_NEW_PrEPDistribution_40to44.TabStop = False
        PrEP_NEW_PrEPDistribution_40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_35to39
        '
        PrEP_NEW_PrEPDistribution_35to39.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_35to39.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_35to39.Location = New Point(1971, 583)
        PrEP_NEW_PrEPDistribution_35to39.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_35to39.Name = "PrEP_NEW_PrEPDistribution_35to39"
        PrEP_NEW_PrEPDistribution_35to39.ReadOnly = True
        PrEP_NEW_PrEPDistribution_35to39.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_35to39.TabIndex = 21061
        PrEP_NEW_PrEPDistribution_35to39.TabStop = False
        PrEP_NEW_PrEPDistribution_35to39.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_30to34
        '
        PrEP_NEW_PrEPDistribution_30to34.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_30to34.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_30to34.Location = New Point(1809, 583)
        PrEP_NEW_PrEPDistribution_30to34.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_30to34.Name = "PrEP_NEW_PrEPDistribution_30to34"
        PrEP_NEW_PrEPDistribution_30to34.ReadOnly = True
        PrEP_NEW_PrEPDistribution_30to34.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_30to34.TabIndex = 21060
        PrEP_NEW_PrEPDistribution_30to34.TabStop = False
        PrEP_NEW_PrEPDistribution_30to34.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_25to29
        '
        PrEP_NEW_PrEPDistribution_25to29.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_25to29.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_25to29.Location = New Point(1647, 583)
        PrEP_NEW_PrEPDistribution_25to29.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_25to29.Name = "PrEP_NEW_PrEPDistribution_25to29"
        PrEP_NEW_PrEPDistribution_25to29.ReadOnly = True
        PrEP_NEW_PrEPDistribution_25to29.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_25to29.TabIndex = 21059
        PrEP_NEW_PrEPDistribution_25to29.TabStop = False
        PrEP_NEW_PrEPDistribution_25to29.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_20to24
        '
        PrEP_NEW_PrEPDistribution_20to24.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_20to24.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_20to24.Location = New Point(1485, 583)
        PrEP_NEW_PrEPDistribution_20to24.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_20to24.Name = "PrEP_NEW_PrEPDistribution_20to24"
        PrEP_NEW_PrEPDistribution_20to24.ReadOnly = True
        PrEP_NEW_PrEPDistribution_20to24.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_20to24.TabIndex = 21058
        PrEP_NEW_PrEPDistribution_20to24.TabStop = False
        PrEP_NEW_PrEPDistribution_20to24.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPDistribution_15to19
        '
        PrEP_NEW_PrEPDistribution_15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPDistribution_15to19.BackColor = SystemColors.Info
        PrEP_NEW_PrEPDistribution_15to19.Location = New Point(1323, 583)
        PrEP_NEW_PrEPDistribution_15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPDistribution_15to19.Name = "PrEP_NEW_PrEPDistribution_15to19"
        PrEP_NEW_PrEPDistribution_15to19.ReadOnly = True
        PrEP_NEW_PrEPDistribution_15to19.Size = New Size(144, 46)
        PrEP_NEW_PrEPDistribution_15to19.TabIndex = 21057
        PrEP_NEW_PrEPDistribution_15to19.TabStop = False
        PrEP_NEW_PrEPDistribution_15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Bfeed15to19
        '
        PrEP_NEW_Bfeed15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Bfeed15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_Bfeed15to19.Location = New Point(1323, 502)
        PrEP_NEW_Bfeed15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Bfeed15to19.Name = "PrEP_NEW_Bfeed15to19"
        PrEP_NEW_Bfeed15to19.ReadOnly = True
        PrEP_NEW_Bfeed15to19.Size = New Size(144, 46)
        PrEP_NEW_Bfeed15to19.TabIndex = 22545
        PrEP_NEW_Bfeed15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_Preg15to19
        '
        PrEP_NEW_Preg15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Preg15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_Preg15to19.Location = New Point(1323, 421)
        PrEP_NEW_Preg15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Preg15to19.Name = "PrEP_NEW_Preg15to19"
        PrEP_NEW_Preg15to19.ReadOnly = True
        PrEP_NEW_Preg15to19.Size = New Size(144, 46)
        PrEP_NEW_Preg15to19.TabIndex = 22537
        PrEP_NEW_Preg15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PregBFeed_15to19
        '
        PrEP_NEW_PregBFeed_15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PregBFeed_15to19.BackColor = SystemColors.Info
        PrEP_NEW_PregBFeed_15to19.Location = New Point(1323, 340)
        PrEP_NEW_PregBFeed_15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PregBFeed_15to19.Name = "PrEP_NEW_PregBFeed_15to19"
        PrEP_NEW_PregBFeed_15to19.ReadOnly = True
        PrEP_NEW_PregBFeed_15to19.Size = New Size(144, 46)
        PrEP_NEW_PregBFeed_15to19.TabIndex = 21033
        PrEP_NEW_PregBFeed_15to19.TabStop = False
        PrEP_NEW_PregBFeed_15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_F15to19
        '
        PrEP_NEW_F15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_F15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_F15to19.Location = New Point(1323, 259)
        PrEP_NEW_F15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_F15to19.Name = "PrEP_NEW_F15to19"
        PrEP_NEW_F15to19.ReadOnly = True
        PrEP_NEW_F15to19.Size = New Size(144, 46)
        PrEP_NEW_F15to19.TabIndex = 22529
        PrEP_NEW_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_45to49
        '
        PrEP_NEW_45to49.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_45to49.BackColor = SystemColors.Info
        PrEP_NEW_45to49.Location = New Point(2295, 97)
        PrEP_NEW_45to49.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_45to49.Name = "PrEP_NEW_45to49"
        PrEP_NEW_45to49.ReadOnly = True
        PrEP_NEW_45to49.Size = New Size(144, 46)
        PrEP_NEW_45to49.TabIndex = 21007
        PrEP_NEW_45to49.TabStop = False
        PrEP_NEW_45to49.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_40to44
        '
        PrEP_NEW_40to44.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_40to44.BackColor = SystemColors.Info
        PrEP_NEW_40to44.Location = New Point(2133, 97)
        PrEP_NEW_40to44.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_40to44.Name = "PrEP_NEW_40to44"
        PrEP_NEW_40to44.ReadOnly = True
        PrEP_NEW_40to44.Size = New Size(144, 46)
        PrEP_NEW_40to44.TabIndex = 21006
        PrEP_NEW_40to44.TabStop = False
        PrEP_NEW_40to44.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_M15to19
        '
        PrEP_NEW_M15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_M15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_M15to19.Location = New Point(1323, 178)
        PrEP_NEW_M15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_M15to19.Name = "PrEP_NEW_M15to19"
        PrEP_NEW_M15to19.ReadOnly = True
        PrEP_NEW_M15to19.Size = New Size(144, 46)
        PrEP_NEW_M15to19.TabIndex = 22521
        PrEP_NEW_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'Label372
        '
        Label372.AutoSize = True
        Label372.BackColor = SystemColors.ButtonFace
        Label372.Dock = DockStyle.Fill
        Label372.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label372.Location = New Point(2457, 2)
        Label372.Margin = New Padding(8, 0, 8, 0)
        Label372.Name = "Label372"
        Label372.Size = New Size(144, 86)
        Label372.TabIndex = 138
        Label372.Text = "50+ years"
        Label372.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label373
        '
        Label373.AutoSize = True
        Label373.BackColor = SystemColors.ButtonFace
        Label373.Dock = DockStyle.Fill
        Label373.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label373.Location = New Point(2295, 2)
        Label373.Margin = New Padding(8, 0, 8, 0)
        Label373.Name = "Label373"
        Label373.Size = New Size(144, 86)
        Label373.TabIndex = 138
        Label373.Text = "45-49 years"
        Label373.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label374
        '
        Label374.AutoSize = True
        Label374.BackColor = SystemColors.ButtonFace
        Label374.Dock = DockStyle.Fill
        Label374.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label374.Location = New Point(2133, 2)
        Label374.Margin = New Padding(8, 0, 8, 0)
        Label374.Name = "Label374"
        Label374.Size = New Size(144, 86)
        Label374.TabIndex = 139
        Label374.Text = "40-44 years"
        Label374.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label375
        '
        Label375.AutoSize = True
        Label375.BackColor = SystemColors.AppWorkspace
        TableLayoutPanel_PrEP.SetColumnSpan(Label375, 3)
        Label375.Dock = DockStyle.Fill
        Label375.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label375.Location = New Point(2, 2)
        Label375.Margin = New Padding(0)
        Label375.Name = "Label375"
        Label375.Size = New Size(1311, 86)
        Label375.TabIndex = 273
        Label375.Text = "Indicators"
        Label375.TextAlign = ContentAlignment.MiddleLeft
        '
        'PrEP_NEW_Community_F15to19
        '
        PrEP_NEW_Community_F15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_Community_F15to19.BackColor = SystemColors.HighlightText
        PrEP_NEW_Community_F15to19.Location = New Point(1323, 907)
        PrEP_NEW_Community_F15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_Community_F15to19.Name = "PrEP_NEW_Community_F15to19"
        PrEP_NEW_Community_F15to19.ReadOnly = True
        PrEP_NEW_Community_F15to19.Size = New Size(144, 46)
        PrEP_NEW_Community_F15to19.TabIndex = 22577
        PrEP_NEW_Community_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPType_15to19
        '
        PrEP_NEW_PrEPType_15to19.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PrEP_NEW_PrEPType_15to19.BackColor = SystemColors.Info
        PrEP_NEW_PrEPType_15to19.Location = New Point(1323, 988)
        PrEP_NEW_PrEPType_15to19.Margin = New Padding(8, 7, 8, 7)
        PrEP_NEW_PrEPType_15to19.Name = "PrEP_NEW_PrEPType_15to19"
        PrEP_NEW_PrEPType_15to19.ReadOnly = True
    End Sub

End Class
