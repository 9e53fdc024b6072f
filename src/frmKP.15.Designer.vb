Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.PrEP_NEW_Facility_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Facility_M45to49.TabIndex = 22559
        Me.PrEP_NEW_Facility_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Facility_M50Plus
        '
        Me.PrEP_NEW_Facility_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Facility_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Facility_M50Plus.Location = New System.Drawing.Point(2457, 664)
        Me.PrEP_NEW_Facility_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Facility_M50Plus.Name = "PrEP_NEW_Facility_M50Plus"
        Me.PrEP_NEW_Facility_M50Plus.ReadOnly = True
        Me.PrEP_NEW_Facility_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Facility_M50Plus.TabIndex = 22560
        Me.PrEP_NEW_Facility_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_F20to24
        '
        Me.PrEP_NEW_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_F20to24.Location = New System.Drawing.Point(1485, 259)
        Me.PrEP_NEW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_F20to24.Name = "PrEP_NEW_F20to24"
        Me.PrEP_NEW_F20to24.ReadOnly = True
        Me.PrEP_NEW_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_F20to24.TabIndex = 22530
        Me.PrEP_NEW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label391, 2)
        Me.Label391.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(111, 333)
        Me.Label391.Margin = New System.Windows.Forms.Padding(0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(1202, 79)
        Me.Label391.TabIndex = 250
        Me.Label391.Text = "Pregnancy/breastfeeding status "
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label393, 2)
        Me.Label393.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(111, 981)
        Me.Label393.Margin = New System.Windows.Forms.Padding(0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(1202, 79)
        Me.Label393.TabIndex = 250
        Me.Label393.Text = "PrEP Type:"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrEP_NEW_Facility_MTotal
        '
        Me.PrEP_NEW_Facility_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Facility_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Facility_MTotal.Location = New System.Drawing.Point(2619, 664)
        Me.PrEP_NEW_Facility_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Facility_MTotal.Name = "PrEP_NEW_Facility_MTotal"
        Me.PrEP_NEW_Facility_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Facility_MTotal.TabIndex = 4216
        Me.PrEP_NEW_Facility_MTotal.TabStop = False
        Me.PrEP_NEW_Facility_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label397.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(2, 981)
        Me.Label397.Margin = New System.Windows.Forms.Padding(0)
        Me.Label397.Name = "Label397"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label397, 7)
        Me.Label397.Size = New System.Drawing.Size(107, 565)
        Me.Label397.TabIndex = 255
        Me.Label397.Text = "1.3"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label403.Location = New System.Drawing.Point(1019, 1982)
        Me.Label403.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(289, 79)
        Me.Label403.TabIndex = 21165
        Me.Label403.Text = "Male"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_CT_Positive_MTotal
        '
        Me.PrEP_CT_Positive_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Positive_MTotal.Location = New System.Drawing.Point(2619, 1989)
        Me.PrEP_CT_Positive_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_MTotal.Name = "PrEP_CT_Positive_MTotal"
        Me.PrEP_CT_Positive_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Positive_MTotal.TabIndex = 21167
        Me.PrEP_CT_Positive_MTotal.TabStop = False
        Me.PrEP_CT_Positive_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_FTotal
        '
        Me.PrEP_CT_Positive_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Positive_FTotal.Location = New System.Drawing.Point(2619, 2070)
        Me.PrEP_CT_Positive_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_FTotal.Name = "PrEP_CT_Positive_FTotal"
        Me.PrEP_CT_Positive_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Positive_FTotal.TabIndex = 21168
        Me.PrEP_CT_Positive_FTotal.TabStop = False
        Me.PrEP_CT_Positive_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M40to44
        '
        Me.PrEP_CT_Positive_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M40to44.Location = New System.Drawing.Point(2133, 1989)
        Me.PrEP_CT_Positive_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M40to44.Name = "PrEP_CT_Positive_M40to44"
        Me.PrEP_CT_Positive_M40to44.ReadOnly = True
        Me.PrEP_CT_Positive_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M40to44.TabIndex = 22654
        Me.PrEP_CT_Positive_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F50Plus
        '
        Me.PrEP_CT_Positive_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F50Plus.Location = New System.Drawing.Point(2457, 2070)
        Me.PrEP_CT_Positive_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F50Plus.Name = "PrEP_CT_Positive_F50Plus"
        Me.PrEP_CT_Positive_F50Plus.ReadOnly = True
        Me.PrEP_CT_Positive_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F50Plus.TabIndex = 22664
        Me.PrEP_CT_Positive_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M30to34
        '
        Me.PrEP_CT_Positive_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M30to34.Location = New System.Drawing.Point(1809, 1989)
        Me.PrEP_CT_Positive_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M30to34.Name = "PrEP_CT_Positive_M30to34"
        Me.PrEP_CT_Positive_M30to34.ReadOnly = True
        Me.PrEP_CT_Positive_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M30to34.TabIndex = 22652
        Me.PrEP_CT_Positive_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M25to29
        '
        Me.PrEP_CT_Positive_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M25to29.Location = New System.Drawing.Point(1647, 1989)
        Me.PrEP_CT_Positive_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M25to29.Name = "PrEP_CT_Positive_M25to29"
        Me.PrEP_CT_Positive_M25to29.ReadOnly = True
        Me.PrEP_CT_Positive_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M25to29.TabIndex = 22651
        Me.PrEP_CT_Positive_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M20to24
        '
        Me.PrEP_CT_Positive_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M20to24.Location = New System.Drawing.Point(1485, 1989)
        Me.PrEP_CT_Positive_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M20to24.Name = "PrEP_CT_Positive_M20to24"
        Me.PrEP_CT_Positive_M20to24.ReadOnly = True
        Me.PrEP_CT_Positive_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M20to24.TabIndex = 22650
        Me.PrEP_CT_Positive_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M45to49
        '
        Me.PrEP_CT_Positive_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M45to49.Location = New System.Drawing.Point(2295, 1989)
        Me.PrEP_CT_Positive_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M45to49.Name = "PrEP_CT_Positive_M45to49"
        Me.PrEP_CT_Positive_M45to49.ReadOnly = True
        Me.PrEP_CT_Positive_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M45to49.TabIndex = 22655
        Me.PrEP_CT_Positive_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M35to39
        '
        Me.PrEP_CT_Positive_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M35to39.Location = New System.Drawing.Point(1971, 1989)
        Me.PrEP_CT_Positive_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M35to39.Name = "PrEP_CT_Positive_M35to39"
        Me.PrEP_CT_Positive_M35to39.ReadOnly = True
        Me.PrEP_CT_Positive_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M35to39.TabIndex = 22653
        Me.PrEP_CT_Positive_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_M50Plus
        '
        Me.PrEP_CT_Positive_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M50Plus.Location = New System.Drawing.Point(2457, 1989)
        Me.PrEP_CT_Positive_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M50Plus.Name = "PrEP_CT_Positive_M50Plus"
        Me.PrEP_CT_Positive_M50Plus.ReadOnly = True
        Me.PrEP_CT_Positive_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M50Plus.TabIndex = 22656
        Me.PrEP_CT_Positive_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F45to49
        '
        Me.PrEP_CT_Positive_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F45to49.Location = New System.Drawing.Point(2295, 2070)
        Me.PrEP_CT_Positive_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F45to49.Name = "PrEP_CT_Positive_F45to49"
        Me.PrEP_CT_Positive_F45to49.ReadOnly = True
        Me.PrEP_CT_Positive_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F45to49.TabIndex = 22663
        Me.PrEP_CT_Positive_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F40to44
        '
        Me.PrEP_CT_Positive_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F40to44.Location = New System.Drawing.Point(2133, 2070)
        Me.PrEP_CT_Positive_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F40to44.Name = "PrEP_CT_Positive_F40to44"
        Me.PrEP_CT_Positive_F40to44.ReadOnly = True
        Me.PrEP_CT_Positive_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F40to44.TabIndex = 22662
        Me.PrEP_CT_Positive_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F20to24
        '
        Me.PrEP_CT_Positive_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F20to24.Location = New System.Drawing.Point(1485, 2070)
        Me.PrEP_CT_Positive_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F20to24.Name = "PrEP_CT_Positive_F20to24"
        Me.PrEP_CT_Positive_F20to24.ReadOnly = True
        Me.PrEP_CT_Positive_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F20to24.TabIndex = 22658
        Me.PrEP_CT_Positive_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F30to34
        '
        Me.PrEP_CT_Positive_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F30to34.Location = New System.Drawing.Point(1809, 2070)
        Me.PrEP_CT_Positive_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F30to34.Name = "PrEP_CT_Positive_F30to34"
        Me.PrEP_CT_Positive_F30to34.ReadOnly = True
        Me.PrEP_CT_Positive_F30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F30to34.TabIndex = 22660
        Me.PrEP_CT_Positive_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F35to39
        '
        Me.PrEP_CT_Positive_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F35to39.Location = New System.Drawing.Point(1971, 2070)
        Me.PrEP_CT_Positive_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F35to39.Name = "PrEP_CT_Positive_F35to39"
        Me.PrEP_CT_Positive_F35to39.ReadOnly = True
        Me.PrEP_CT_Positive_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F35to39.TabIndex = 22661
        Me.PrEP_CT_Positive_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F25to29
        '
        Me.PrEP_CT_Positive_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F25to29.Location = New System.Drawing.Point(1647, 2070)
        Me.PrEP_CT_Positive_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F25to29.Name = "PrEP_CT_Positive_F25to29"
        Me.PrEP_CT_Positive_F25to29.ReadOnly = True
        Me.PrEP_CT_Positive_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F25to29.TabIndex = 22659
        Me.PrEP_CT_Positive_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label404.Location = New System.Drawing.Point(1019, 2063)
        Me.Label404.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(289, 79)
        Me.Label404.TabIndex = 21166
        Me.Label404.Text = "Female"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_CT_Positive_M15to19
        '
        Me.PrEP_CT_Positive_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_M15to19.Location = New System.Drawing.Point(1323, 1989)
        Me.PrEP_CT_Positive_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_M15to19.Name = "PrEP_CT_Positive_M15to19"
        Me.PrEP_CT_Positive_M15to19.ReadOnly = True
        Me.PrEP_CT_Positive_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_M15to19.TabIndex = 22649
        Me.PrEP_CT_Positive_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Positive_F15to19
        '
        Me.PrEP_CT_Positive_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Positive_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Positive_F15to19.Location = New System.Drawing.Point(1323, 2070)
        Me.PrEP_CT_Positive_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Positive_F15to19.Name = "PrEP_CT_Positive_F15to19"
        Me.PrEP_CT_Positive_F15to19.ReadOnly = True
        Me.PrEP_CT_Positive_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Positive_F15to19.TabIndex = 22657
        Me.PrEP_CT_Positive_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.BackColor = System.Drawing.Color.Thistle
        Me.Label405.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label405.Location = New System.Drawing.Point(2, 2468)
        Me.Label405.Margin = New System.Windows.Forms.Padding(0)
        Me.Label405.Name = "Label405"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label405, 3)
        Me.Label405.Size = New System.Drawing.Size(107, 241)
        Me.Label405.TabIndex = 21166
        Me.Label405.Text = "2.1"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrEP_CT_Negative_MTotal
        '
        Me.PrEP_CT_Negative_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Negative_MTotal.Location = New System.Drawing.Point(2619, 2151)
        Me.PrEP_CT_Negative_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_MTotal.Name = "PrEP_CT_Negative_MTotal"
        Me.PrEP_CT_Negative_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Negative_MTotal.TabIndex = 21169
        Me.PrEP_CT_Negative_MTotal.TabStop = False
        Me.PrEP_CT_Negative_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label371, 2)
        Me.Label371.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(111, 576)
        Me.Label371.Margin = New System.Windows.Forms.Padding(0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(1202, 79)
        Me.Label371.TabIndex = 252
        Me.Label371.Text = "PrEP Distribution"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label394.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(111, 657)
        Me.Label394.Margin = New System.Windows.Forms.Padding(0)
        Me.Label394.Name = "Label394"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label394, 2)
        Me.Label394.Size = New System.Drawing.Size(901, 160)
        Me.Label394.TabIndex = 252
        Me.Label394.Text = " Facility"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(119, 819)
        Me.Label382.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label382.Name = "Label382"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label382, 2)
        Me.Label382.Size = New System.Drawing.Size(885, 160)
        Me.Label382.TabIndex = 309
        Me.Label382.Text = "Community (associated with a facility)"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label378, 2)
        Me.Label378.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(119, 414)
        Me.Label378.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(1186, 79)
        Me.Label378.TabIndex = 300
        Me.Label378.Text = "Pregnant"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label380, 2)
        Me.Label380.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(119, 495)
        Me.Label380.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(1186, 79)
        Me.Label380.TabIndex = 306
        Me.Label380.Text = "Breastfeeding"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(1022, 738)
        Me.Label354.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(283, 79)
        Me.Label354.TabIndex = 314
        Me.Label354.Text = "Female"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(1022, 1062)
        Me.Label355.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(283, 79)
        Me.Label355.TabIndex = 315
        Me.Label355.Text = "Male"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label366.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(111, 1062)
        Me.Label366.Margin = New System.Windows.Forms.Padding(0)
        Me.Label366.Name = "Label366"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label366, 2)
        Me.Label366.Size = New System.Drawing.Size(901, 160)
        Me.Label366.TabIndex = 252
        Me.Label366.Text = "Oral"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(111, 1224)
        Me.Label363.Margin = New System.Windows.Forms.Padding(0)
        Me.Label363.Name = "Label363"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label363, 2)
        Me.Label363.Size = New System.Drawing.Size(901, 160)
        Me.Label363.TabIndex = 252
        Me.Label363.Text = " Injectable"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(111, 1386)
        Me.Label367.Margin = New System.Windows.Forms.Padding(0)
        Me.Label367.Name = "Label367"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label367, 2)
        Me.Label367.Size = New System.Drawing.Size(901, 160)
        Me.Label367.TabIndex = 253
        Me.Label367.Text = "Other"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label402, 2)
        Me.Label402.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(111, 1658)
        Me.Label402.Margin = New System.Windows.Forms.Padding(0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(1202, 79)
        Me.Label402.TabIndex = 21163
        Me.Label402.Text = "PrEP CT"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label342, 2)
        Me.Label342.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(111, 2468)
        Me.Label342.Margin = New System.Windows.Forms.Padding(0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(1202, 79)
        Me.Label342.TabIndex = 21167
        Me.Label342.Text = "Pregnancy/breastfeeding status"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label339, 2)
        Me.Label339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label339.Location = New System.Drawing.Point(116, 2549)
        Me.Label339.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(1192, 79)
        Me.Label339.TabIndex = 21174
        Me.Label339.Text = "Pregnant"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label338, 2)
        Me.Label338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label338.Location = New System.Drawing.Point(116, 2630)
        Me.Label338.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(1192, 79)
        Me.Label338.TabIndex = 21173
        Me.Label338.Text = "Breastfeeding"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label341, 2)
        Me.Label341.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(111, 2711)
        Me.Label341.Margin = New System.Windows.Forms.Padding(0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(1202, 79)
        Me.Label341.TabIndex = 21166
        Me.Label341.Text = "PrEP Distribution:"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(2, 576)
        Me.Label365.Margin = New System.Windows.Forms.Padding(0)
        Me.Label365.Name = "Label365"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label365, 5)
        Me.Label365.Size = New System.Drawing.Size(107, 403)
        Me.Label365.TabIndex = 251
        Me.Label365.Text = "1.2"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label401.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label401.Location = New System.Drawing.Point(2, 1658)
        Me.Label401.Margin = New System.Windows.Forms.Padding(0)
        Me.Label401.Name = "Label401"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label401, 3)
        Me.Label401.Size = New System.Drawing.Size(107, 241)
        Me.Label401.TabIndex = 21161
        Me.Label401.Text = "2.0"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrEP_CT_Community_F50Plus
        '
        Me.PrEP_CT_Community_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Community_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Community_F50Plus.Location = New System.Drawing.Point(2457, 3042)
        Me.PrEP_CT_Community_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Community_F50Plus.Name = "PrEP_CT_Community_F50Plus"
        Me.PrEP_CT_Community_F50Plus.ReadOnly = True
        Me.PrEP_CT_Community_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Community_F50Plus.TabIndex = 22744
        Me.PrEP_CT_Community_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Community_M15to19
        '
        Me.PrEP_CT_Community_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Community_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Community_M15to19.Location = New System.Drawing.Point(1323, 2961)
        Me.PrEP_CT_Community_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Community_M15to19.Name = "PrEP_CT_Community_M15to19"
        Me.PrEP_CT_Community_M15to19.ReadOnly = True
        Me.PrEP_CT_Community_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Community_M15to19.TabIndex = 22729
        Me.PrEP_CT_Community_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Community_MTotal
        '
        Me.PrEP_CT_Community_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Community_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Community_MTotal.Location = New System.Drawing.Point(2619, 2961)
        Me.PrEP_CT_Community_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Community_MTotal.Name = "PrEP_CT_Community_MTotal"
        Me.PrEP_CT_Community_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Community_MTotal.TabIndex = 21196
        Me.PrEP_CT_Community_MTotal.TabStop = False
        Me.PrEP_CT_Community_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Community_FTotal
        '
        Me.PrEP_CT_Community_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Community_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Community_FTotal.Location = New System.Drawing.Point(2619, 3042)
        Me.PrEP_CT_Community_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Community_FTotal.Name = "PrEP_CT_Community_FTotal"
        Me.PrEP_CT_Community_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Community_FTotal.TabIndex = 21205
        Me.PrEP_CT_Community_FTotal.TabStop = False
        Me.PrEP_CT_Community_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label379.Location = New System.Drawing.Point(1014, 3197)
        Me.Label379.Margin = New System.Windows.Forms.Padding(0)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(299, 79)
        Me.Label379.TabIndex = 21220
        Me.Label379.Text = "Male"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label396.Location = New System.Drawing.Point(1014, 3359)
        Me.Label396.Margin = New System.Windows.Forms.Padding(0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(299, 79)
        Me.Label396.TabIndex = 21222
        Me.Label396.Text = "Male"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label395.Location = New System.Drawing.Point(1019, 3278)
        Me.Label395.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(289, 79)
        Me.Label395.TabIndex = 21221
        Me.Label395.Text = "Female"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label364.Location = New System.Drawing.Point(1014, 3521)
        Me.Label364.Margin = New System.Windows.Forms.Padding(0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(299, 79)
        Me.Label364.TabIndex = 21196
        Me.Label364.Text = "Male"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label377.Location = New System.Drawing.Point(1019, 3440)
        Me.Label377.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(289, 79)
        Me.Label377.TabIndex = 21219
        Me.Label377.Text = "Female"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label398.Location = New System.Drawing.Point(111, 3197)
        Me.Label398.Margin = New System.Windows.Forms.Padding(0)
        Me.Label398.Name = "Label398"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label398, 2)
        Me.Label398.Size = New System.Drawing.Size(901, 160)
        Me.Label398.TabIndex = 21225
        Me.Label398.Text = "Oral"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label400.Location = New System.Drawing.Point(1019, 3602)
        Me.Label400.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(289, 79)
        Me.Label400.TabIndex = 21226
        Me.Label400.Text = "Female"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label399.Location = New System.Drawing.Point(111, 3359)
        Me.Label399.Margin = New System.Windows.Forms.Padding(0)
        Me.Label399.Name = "Label399"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label399, 2)
        Me.Label399.Size = New System.Drawing.Size(901, 160)
        Me.Label399.TabIndex = 21227
        Me.Label399.Text = "Injectable"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label406.Location = New System.Drawing.Point(111, 3521)
        Me.Label406.Margin = New System.Windows.Forms.Padding(0)
        Me.Label406.Name = "Label406"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label406, 2)
        Me.Label406.Size = New System.Drawing.Size(901, 160)
        Me.Label406.TabIndex = 21223
        Me.Label406.Text = "Other"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label409, 2)
        Me.Label409.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label409.Location = New System.Drawing.Point(116, 1739)
        Me.Label409.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(1192, 79)
        Me.Label409.TabIndex = 21167
        Me.Label409.Text = "Male"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.GroupBox5, 2)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Location = New System.Drawing.Point(111, 1570)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1202, 86)
        Me.GroupBox5.TabIndex = 21266
        Me.GroupBox5.TabStop = False
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label421, 12)
        Me.Label421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label421.Location = New System.Drawing.Point(2, 1548)
        Me.Label421.Margin = New System.Windows.Forms.Padding(0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(2813, 20)
        Me.Label421.TabIndex = 21267
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(547, 17)
        Me.Label84.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(318, 39)
        Me.Label84.TabIndex = 12
        Me.Label84.Text = "Population category"
        '
        'ComboPrEP_PopCategory
        '
        Me.ComboPrEP_PopCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrEP_PopCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPrEP_PopCategory.FormattingEnabled = True
        Me.ComboPrEP_PopCategory.Location = New System.Drawing.Point(1024, 12)
        Me.ComboPrEP_PopCategory.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboPrEP_PopCategory.Name = "ComboPrEP_PopCategory"
        Me.ComboPrEP_PopCategory.Size = New System.Drawing.Size(332, 47)
        Me.ComboPrEP_PopCategory.TabIndex = 179
        '
        'HTS_SELF
        '
        Me.HTS_SELF.Controls.Add(Me.Panel6)
        Me.HTS_SELF.Location = New System.Drawing.Point(4, 43)
        Me.HTS_SELF.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF.Name = "HTS_SELF"
        Me.HTS_SELF.Padding = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF.Size = New System.Drawing.Size(2586, 1381)
        Me.HTS_SELF.TabIndex = 2
        Me.HTS_SELF.Text = "HTS_SELF"
        Me.HTS_SELF.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.AutoSize = True
        Me.Panel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.ComboHTS_SELF_PopCategory)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel_HTS_SELF)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(5, 7)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(2576, 1367)
        Me.Panel6.TabIndex = 0
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(595, 17)
        Me.Label85.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(318, 39)
        Me.Label85.TabIndex = 180
        Me.Label85.Text = "Population category"
        '
        'ComboHTS_SELF_PopCategory
        '
        Me.ComboHTS_SELF_PopCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHTS_SELF_PopCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboHTS_SELF_PopCategory.FormattingEnabled = True
        Me.ComboHTS_SELF_PopCategory.Location = New System.Drawing.Point(1029, 10)
        Me.ComboHTS_SELF_PopCategory.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboHTS_SELF_PopCategory.Name = "ComboHTS_SELF_PopCategory"
        Me.ComboHTS_SELF_PopCategory.Size = New System.Drawing.Size(543, 47)
        Me.ComboHTS_SELF_PopCategory.TabIndex = 181
        '
        'TableLayoutPanel_HTS_SELF
        '
        Me.TableLayoutPanel_HTS_SELF.AutoSize = True
        Me.TableLayoutPanel_HTS_SELF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_HTS_SELF.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_HTS_SELF.ColumnCount = 21
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 240.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel_HTS_SELF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 281.0!))
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label232, 19, 31)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label193, 19, 16)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label189, 20, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_Total, 20, 37)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label190, 19, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_FTotal, 19, 37)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.Label191, 10, 1)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Un_Assisted_MTotal, 10, 37)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Assisted_Total, 20, 36)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Assisted_FTotal, 19, 36)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Other_LinkedCTC_Assisted_MTotal, 10, 36)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_Total, 20, 35)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_FTotal, 19, 35)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_MTotal, 10, 35)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_Total, 20, 34)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_FTotal, 19, 34)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_MTotal, 10, 34)
        Me.TableLayoutPanel_HTS_SELF.Controls.Add(Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total, 20, 33)
    End Sub

End Class
