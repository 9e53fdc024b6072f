Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.Label348.Margin = New System.Windows.Forms.Padding(0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(204, 86)
        Me.Label348.TabIndex = 260
        Me.Label348.Text = "Total"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label343.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label343.Location = New System.Drawing.Point(2, 1901)
        Me.Label343.Margin = New System.Windows.Forms.Padding(0)
        Me.Label343.Name = "Label343"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label343, 7)
        Me.Label343.Size = New System.Drawing.Size(107, 565)
        Me.Label343.TabIndex = 21196
        Me.Label343.Text = "2.1"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label415, 2)
        Me.Label415.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label415.Location = New System.Drawing.Point(111, 1901)
        Me.Label415.Margin = New System.Windows.Forms.Padding(0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(1202, 79)
        Me.Label415.TabIndex = 21197
        Me.Label415.Text = "Test Result:  "
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label416.Location = New System.Drawing.Point(111, 1982)
        Me.Label416.Margin = New System.Windows.Forms.Padding(0)
        Me.Label416.Name = "Label416"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label416, 2)
        Me.Label416.Size = New System.Drawing.Size(901, 160)
        Me.Label416.TabIndex = 21198
        Me.Label416.Text = "Positive"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label417.Location = New System.Drawing.Point(111, 2306)
        Me.Label417.Margin = New System.Windows.Forms.Padding(0)
        Me.Label417.Name = "Label417"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label417, 2)
        Me.Label417.Size = New System.Drawing.Size(901, 160)
        Me.Label417.TabIndex = 21199
        Me.Label417.Text = "Other"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_CT_TestResults_Total
        '
        Me.PrEP_CT_TestResults_Total.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_Total.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_Total.Location = New System.Drawing.Point(2619, 1908)
        Me.PrEP_CT_TestResults_Total.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_Total.Name = "PrEP_CT_TestResults_Total"
        Me.PrEP_CT_TestResults_Total.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_TestResults_Total.TabIndex = 21193
        Me.PrEP_CT_TestResults_Total.TabStop = False
        Me.PrEP_CT_TestResults_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_FTotal
        '
        Me.PrEP_CT_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_FTotal.Location = New System.Drawing.Point(2619, 1827)
        Me.PrEP_CT_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_FTotal.Name = "PrEP_CT_FTotal"
        Me.PrEP_CT_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_FTotal.TabIndex = 21194
        Me.PrEP_CT_FTotal.TabStop = False
        Me.PrEP_CT_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_MTotal
        '
        Me.PrEP_CT_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_MTotal.Location = New System.Drawing.Point(2619, 1746)
        Me.PrEP_CT_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_MTotal.Name = "PrEP_CT_MTotal"
        Me.PrEP_CT_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_MTotal.TabIndex = 21195
        Me.PrEP_CT_MTotal.TabStop = False
        Me.PrEP_CT_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.TableLayoutPanel_PrEP.SetColumnSpan(Me.Label410, 2)
        Me.Label410.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label410.Location = New System.Drawing.Point(116, 1820)
        Me.Label410.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(1192, 79)
        Me.Label410.TabIndex = 21168
        Me.Label410.Text = "Female"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_CT_M40to44
        '
        Me.PrEP_CT_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M40to44.Location = New System.Drawing.Point(2133, 1746)
        Me.PrEP_CT_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M40to44.Name = "PrEP_CT_M40to44"
        Me.PrEP_CT_M40to44.ReadOnly = True
        Me.PrEP_CT_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M40to44.TabIndex = 22638
        Me.PrEP_CT_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label413.Location = New System.Drawing.Point(111, 2144)
        Me.Label413.Margin = New System.Windows.Forms.Padding(0)
        Me.Label413.Name = "Label413"
        Me.TableLayoutPanel_PrEP.SetRowSpan(Me.Label413, 2)
        Me.Label413.Size = New System.Drawing.Size(901, 160)
        Me.Label413.TabIndex = 21196
        Me.Label413.Text = "Negative"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_CT_TestResults_40to44
        '
        Me.PrEP_CT_TestResults_40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_40to44.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_40to44.Location = New System.Drawing.Point(2133, 1908)
        Me.PrEP_CT_TestResults_40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_40to44.Name = "PrEP_CT_TestResults_40to44"
        Me.PrEP_CT_TestResults_40to44.ReadOnly = True
        Me.PrEP_CT_TestResults_40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_40to44.TabIndex = 21185
        Me.PrEP_CT_TestResults_40to44.TabStop = False
        Me.PrEP_CT_TestResults_40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_25to29
        '
        Me.PrEP_CT_TestResults_25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_25to29.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_25to29.Location = New System.Drawing.Point(1647, 1908)
        Me.PrEP_CT_TestResults_25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_25to29.Name = "PrEP_CT_TestResults_25to29"
        Me.PrEP_CT_TestResults_25to29.ReadOnly = True
        Me.PrEP_CT_TestResults_25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_25to29.TabIndex = 21186
        Me.PrEP_CT_TestResults_25to29.TabStop = False
        Me.PrEP_CT_TestResults_25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_45to49
        '
        Me.PrEP_CT_TestResults_45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_45to49.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_45to49.Location = New System.Drawing.Point(2295, 1908)
        Me.PrEP_CT_TestResults_45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_45to49.Name = "PrEP_CT_TestResults_45to49"
        Me.PrEP_CT_TestResults_45to49.ReadOnly = True
        Me.PrEP_CT_TestResults_45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_45to49.TabIndex = 21177
        Me.PrEP_CT_TestResults_45to49.TabStop = False
        Me.PrEP_CT_TestResults_45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F50Plus
        '
        Me.PrEP_CT_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F50Plus.Location = New System.Drawing.Point(2457, 1827)
        Me.PrEP_CT_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F50Plus.Name = "PrEP_CT_F50Plus"
        Me.PrEP_CT_F50Plus.ReadOnly = True
        Me.PrEP_CT_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F50Plus.TabIndex = 22648
        Me.PrEP_CT_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_50Plus
        '
        Me.PrEP_CT_TestResults_50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_50Plus.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_50Plus.Location = New System.Drawing.Point(2457, 1908)
        Me.PrEP_CT_TestResults_50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_50Plus.Name = "PrEP_CT_TestResults_50Plus"
        Me.PrEP_CT_TestResults_50Plus.ReadOnly = True
        Me.PrEP_CT_TestResults_50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_50Plus.TabIndex = 21169
        Me.PrEP_CT_TestResults_50Plus.TabStop = False
        Me.PrEP_CT_TestResults_50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F35to39
        '
        Me.PrEP_CT_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F35to39.Location = New System.Drawing.Point(1971, 1827)
        Me.PrEP_CT_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F35to39.Name = "PrEP_CT_F35to39"
        Me.PrEP_CT_F35to39.ReadOnly = True
        Me.PrEP_CT_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F35to39.TabIndex = 22645
        Me.PrEP_CT_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_30to34
        '
        Me.PrEP_CT_TestResults_30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_30to34.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_30to34.Location = New System.Drawing.Point(1809, 1908)
        Me.PrEP_CT_TestResults_30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_30to34.Name = "PrEP_CT_TestResults_30to34"
        Me.PrEP_CT_TestResults_30to34.ReadOnly = True
        Me.PrEP_CT_TestResults_30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_30to34.TabIndex = 21178
        Me.PrEP_CT_TestResults_30to34.TabStop = False
        Me.PrEP_CT_TestResults_30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F20to24
        '
        Me.PrEP_CT_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F20to24.Location = New System.Drawing.Point(1485, 1827)
        Me.PrEP_CT_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F20to24.Name = "PrEP_CT_F20to24"
        Me.PrEP_CT_F20to24.ReadOnly = True
        Me.PrEP_CT_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F20to24.TabIndex = 22642
        Me.PrEP_CT_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M45to49
        '
        Me.PrEP_CT_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M45to49.Location = New System.Drawing.Point(2295, 1746)
        Me.PrEP_CT_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M45to49.Name = "PrEP_CT_M45to49"
        Me.PrEP_CT_M45to49.ReadOnly = True
        Me.PrEP_CT_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M45to49.TabIndex = 22639
        Me.PrEP_CT_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_35to39
        '
        Me.PrEP_CT_TestResults_35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_35to39.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_35to39.Location = New System.Drawing.Point(1971, 1908)
        Me.PrEP_CT_TestResults_35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_35to39.Name = "PrEP_CT_TestResults_35to39"
        Me.PrEP_CT_TestResults_35to39.ReadOnly = True
        Me.PrEP_CT_TestResults_35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_35to39.TabIndex = 21170
        Me.PrEP_CT_TestResults_35to39.TabStop = False
        Me.PrEP_CT_TestResults_35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_15to19
        '
        Me.PrEP_CT_TestResults_15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_15to19.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_15to19.Location = New System.Drawing.Point(1323, 1908)
        Me.PrEP_CT_TestResults_15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_15to19.Name = "PrEP_CT_TestResults_15to19"
        Me.PrEP_CT_TestResults_15to19.ReadOnly = True
        Me.PrEP_CT_TestResults_15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_15to19.TabIndex = 21179
        Me.PrEP_CT_TestResults_15to19.TabStop = False
        Me.PrEP_CT_TestResults_15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M35to39
        '
        Me.PrEP_CT_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M35to39.Location = New System.Drawing.Point(1971, 1746)
        Me.PrEP_CT_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M35to39.Name = "PrEP_CT_M35to39"
        Me.PrEP_CT_M35to39.ReadOnly = True
        Me.PrEP_CT_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M35to39.TabIndex = 22637
        Me.PrEP_CT_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F40to44
        '
        Me.PrEP_CT_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F40to44.Location = New System.Drawing.Point(2133, 1827)
        Me.PrEP_CT_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F40to44.Name = "PrEP_CT_F40to44"
        Me.PrEP_CT_F40to44.ReadOnly = True
        Me.PrEP_CT_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F40to44.TabIndex = 22646
        Me.PrEP_CT_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_TestResults_20to24
        '
        Me.PrEP_CT_TestResults_20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_TestResults_20to24.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_TestResults_20to24.Location = New System.Drawing.Point(1485, 1908)
        Me.PrEP_CT_TestResults_20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_TestResults_20to24.Name = "PrEP_CT_TestResults_20to24"
        Me.PrEP_CT_TestResults_20to24.ReadOnly = True
        Me.PrEP_CT_TestResults_20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_TestResults_20to24.TabIndex = 21171
        Me.PrEP_CT_TestResults_20to24.TabStop = False
        Me.PrEP_CT_TestResults_20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M30to34
        '
        Me.PrEP_CT_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M30to34.Location = New System.Drawing.Point(1809, 1746)
        Me.PrEP_CT_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M30to34.Name = "PrEP_CT_M30to34"
        Me.PrEP_CT_M30to34.ReadOnly = True
        Me.PrEP_CT_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M30to34.TabIndex = 22636
        Me.PrEP_CT_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F25to29
        '
        Me.PrEP_CT_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F25to29.Location = New System.Drawing.Point(1647, 1827)
        Me.PrEP_CT_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F25to29.Name = "PrEP_CT_F25to29"
        Me.PrEP_CT_F25to29.ReadOnly = True
        Me.PrEP_CT_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F25to29.TabIndex = 22643
        Me.PrEP_CT_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F45to49
        '
        Me.PrEP_CT_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F45to49.Location = New System.Drawing.Point(2295, 1827)
        Me.PrEP_CT_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F45to49.Name = "PrEP_CT_F45to49"
        Me.PrEP_CT_F45to49.ReadOnly = True
        Me.PrEP_CT_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F45to49.TabIndex = 22647
        Me.PrEP_CT_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M25to29
        '
        Me.PrEP_CT_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M25to29.Location = New System.Drawing.Point(1647, 1746)
        Me.PrEP_CT_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M25to29.Name = "PrEP_CT_M25to29"
        Me.PrEP_CT_M25to29.ReadOnly = True
        Me.PrEP_CT_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M25to29.TabIndex = 22635
        Me.PrEP_CT_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M50Plus
        '
        Me.PrEP_CT_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M50Plus.Location = New System.Drawing.Point(2457, 1746)
        Me.PrEP_CT_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M50Plus.Name = "PrEP_CT_M50Plus"
        Me.PrEP_CT_M50Plus.ReadOnly = True
        Me.PrEP_CT_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M50Plus.TabIndex = 22640
        Me.PrEP_CT_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_FTotal
        '
        Me.PrEP_CT_OtherPrEP_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_OtherPrEP_FTotal.Location = New System.Drawing.Point(2619, 3609)
        Me.PrEP_CT_OtherPrEP_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_FTotal.Name = "PrEP_CT_OtherPrEP_FTotal"
        Me.PrEP_CT_OtherPrEP_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_OtherPrEP_FTotal.TabIndex = 21217
        Me.PrEP_CT_OtherPrEP_FTotal.TabStop = False
        Me.PrEP_CT_OtherPrEP_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M20to24
        '
        Me.PrEP_CT_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M20to24.Location = New System.Drawing.Point(1485, 1746)
        Me.PrEP_CT_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M20to24.Name = "PrEP_CT_M20to24"
        Me.PrEP_CT_M20to24.ReadOnly = True
        Me.PrEP_CT_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M20to24.TabIndex = 22634
        Me.PrEP_CT_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F30to34
        '
        Me.PrEP_CT_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F30to34.Location = New System.Drawing.Point(1809, 1827)
        Me.PrEP_CT_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F30to34.Name = "PrEP_CT_F30to34"
        Me.PrEP_CT_F30to34.ReadOnly = True
        Me.PrEP_CT_F30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F30to34.TabIndex = 22644
        Me.PrEP_CT_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F50Plus
        '
        Me.PrEP_CT_OtherPrEP_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F50Plus.Location = New System.Drawing.Point(2457, 3609)
        Me.PrEP_CT_OtherPrEP_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F50Plus.Name = "PrEP_CT_OtherPrEP_F50Plus"
        Me.PrEP_CT_OtherPrEP_F50Plus.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F50Plus.TabIndex = 22792
        Me.PrEP_CT_OtherPrEP_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_M15to19
        '
        Me.PrEP_CT_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_M15to19.Location = New System.Drawing.Point(1323, 1746)
        Me.PrEP_CT_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_M15to19.Name = "PrEP_CT_M15to19"
        Me.PrEP_CT_M15to19.ReadOnly = True
        Me.PrEP_CT_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_M15to19.TabIndex = 22633
        Me.PrEP_CT_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F45to49
        '
        Me.PrEP_CT_OtherPrEP_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F45to49.Location = New System.Drawing.Point(2295, 3609)
        Me.PrEP_CT_OtherPrEP_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F45to49.Name = "PrEP_CT_OtherPrEP_F45to49"
        Me.PrEP_CT_OtherPrEP_F45to49.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F45to49.TabIndex = 22791
        Me.PrEP_CT_OtherPrEP_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F15to19
        '
        Me.PrEP_CT_OtherPrEP_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F15to19.Location = New System.Drawing.Point(1323, 3609)
        Me.PrEP_CT_OtherPrEP_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F15to19.Name = "PrEP_CT_OtherPrEP_F15to19"
        Me.PrEP_CT_OtherPrEP_F15to19.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F15to19.TabIndex = 22785
        Me.PrEP_CT_OtherPrEP_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_F15to19
        '
        Me.PrEP_CT_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_F15to19.Location = New System.Drawing.Point(1323, 1827)
        Me.PrEP_CT_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_F15to19.Name = "PrEP_CT_F15to19"
        Me.PrEP_CT_F15to19.ReadOnly = True
        Me.PrEP_CT_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_F15to19.TabIndex = 22641
        Me.PrEP_CT_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F40to44
        '
        Me.PrEP_CT_OtherPrEP_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F40to44.Location = New System.Drawing.Point(2133, 3609)
        Me.PrEP_CT_OtherPrEP_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F40to44.Name = "PrEP_CT_OtherPrEP_F40to44"
        Me.PrEP_CT_OtherPrEP_F40to44.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F40to44.TabIndex = 22790
        Me.PrEP_CT_OtherPrEP_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F35to39
        '
        Me.PrEP_CT_OtherPrEP_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F35to39.Location = New System.Drawing.Point(1971, 3609)
        Me.PrEP_CT_OtherPrEP_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F35to39.Name = "PrEP_CT_OtherPrEP_F35to39"
        Me.PrEP_CT_OtherPrEP_F35to39.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F35to39.TabIndex = 22789
        Me.PrEP_CT_OtherPrEP_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F30to34
        '
        Me.PrEP_CT_OtherPrEP_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F30to34.Location = New System.Drawing.Point(1809, 3609)
        Me.PrEP_CT_OtherPrEP_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F30to34.Name = "PrEP_CT_OtherPrEP_F30to34"
        Me.PrEP_CT_OtherPrEP_F30to34.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F30to34.TabIndex = 22788
        Me.PrEP_CT_OtherPrEP_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F25to29
        '
        Me.PrEP_CT_OtherPrEP_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F25to29.Location = New System.Drawing.Point(1647, 3609)
        Me.PrEP_CT_OtherPrEP_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F25to29.Name = "PrEP_CT_OtherPrEP_F25to29"
        Me.PrEP_CT_OtherPrEP_F25to29.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F25to29.TabIndex = 22787
        Me.PrEP_CT_OtherPrEP_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_F20to24
        '
        Me.PrEP_CT_OtherPrEP_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_F20to24.Location = New System.Drawing.Point(1485, 3609)
        Me.PrEP_CT_OtherPrEP_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_F20to24.Name = "PrEP_CT_OtherPrEP_F20to24"
        Me.PrEP_CT_OtherPrEP_F20to24.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_F20to24.TabIndex = 22786
        Me.PrEP_CT_OtherPrEP_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_MTotal
        '
        Me.PrEP_CT_OtherPrEP_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_OtherPrEP_MTotal.Location = New System.Drawing.Point(2619, 3528)
        Me.PrEP_CT_OtherPrEP_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_MTotal.Name = "PrEP_CT_OtherPrEP_MTotal"
        Me.PrEP_CT_OtherPrEP_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_OtherPrEP_MTotal.TabIndex = 21217
        Me.PrEP_CT_OtherPrEP_MTotal.TabStop = False
        Me.PrEP_CT_OtherPrEP_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M50Plus
        '
        Me.PrEP_CT_OtherPrEP_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M50Plus.Location = New System.Drawing.Point(2457, 3528)
        Me.PrEP_CT_OtherPrEP_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M50Plus.Name = "PrEP_CT_OtherPrEP_M50Plus"
        Me.PrEP_CT_OtherPrEP_M50Plus.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M50Plus.TabIndex = 22784
        Me.PrEP_CT_OtherPrEP_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M45to49
        '
        Me.PrEP_CT_OtherPrEP_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M45to49.Location = New System.Drawing.Point(2295, 3528)
        Me.PrEP_CT_OtherPrEP_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M45to49.Name = "PrEP_CT_OtherPrEP_M45to49"
        Me.PrEP_CT_OtherPrEP_M45to49.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M45to49.TabIndex = 22783
        Me.PrEP_CT_OtherPrEP_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M15to19
        '
        Me.PrEP_CT_OtherPrEP_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M15to19.Location = New System.Drawing.Point(1323, 3528)
        Me.PrEP_CT_OtherPrEP_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M15to19.Name = "PrEP_CT_OtherPrEP_M15to19"
        Me.PrEP_CT_OtherPrEP_M15to19.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M15to19.TabIndex = 22777
        Me.PrEP_CT_OtherPrEP_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M40to44
        '
        Me.PrEP_CT_OtherPrEP_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M40to44.Location = New System.Drawing.Point(2133, 3528)
        Me.PrEP_CT_OtherPrEP_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M40to44.Name = "PrEP_CT_OtherPrEP_M40to44"
        Me.PrEP_CT_OtherPrEP_M40to44.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M40to44.TabIndex = 22782
        Me.PrEP_CT_OtherPrEP_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M35to39
        '
        Me.PrEP_CT_OtherPrEP_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M35to39.Location = New System.Drawing.Point(1971, 3528)
        Me.PrEP_CT_OtherPrEP_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M35to39.Name = "PrEP_CT_OtherPrEP_M35to39"
        Me.PrEP_CT_OtherPrEP_M35to39.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M35to39.TabIndex = 22781
        Me.PrEP_CT_OtherPrEP_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M30to34
        '
        Me.PrEP_CT_OtherPrEP_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M30to34.Location = New System.Drawing.Point(1809, 3528)
        Me.PrEP_CT_OtherPrEP_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M30to34.Name = "PrEP_CT_OtherPrEP_M30to34"
        Me.PrEP_CT_OtherPrEP_M30to34.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M30to34.TabIndex = 22780
        Me.PrEP_CT_OtherPrEP_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M25to29
        '
        Me.PrEP_CT_OtherPrEP_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M25to29.Location = New System.Drawing.Point(1647, 3528)
        Me.PrEP_CT_OtherPrEP_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M25to29.Name = "PrEP_CT_OtherPrEP_M25to29"
        Me.PrEP_CT_OtherPrEP_M25to29.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M25to29.TabIndex = 22779
        Me.PrEP_CT_OtherPrEP_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_OtherPrEP_M20to24
        '
        Me.PrEP_CT_OtherPrEP_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_OtherPrEP_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_OtherPrEP_M20to24.Location = New System.Drawing.Point(1485, 3528)
        Me.PrEP_CT_OtherPrEP_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_OtherPrEP_M20to24.Name = "PrEP_CT_OtherPrEP_M20to24"
        Me.PrEP_CT_OtherPrEP_M20to24.ReadOnly = True
        Me.PrEP_CT_OtherPrEP_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_OtherPrEP_M20to24.TabIndex = 22778
        Me.PrEP_CT_OtherPrEP_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_FTotal
        '
        Me.PrEP_CT_Injectable_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Injectable_FTotal.Location = New System.Drawing.Point(2619, 3447)
        Me.PrEP_CT_Injectable_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_FTotal.Name = "PrEP_CT_Injectable_FTotal"
        Me.PrEP_CT_Injectable_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Injectable_FTotal.TabIndex = 21217
        Me.PrEP_CT_Injectable_FTotal.TabStop = False
        Me.PrEP_CT_Injectable_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F50Plus
        '
        Me.PrEP_CT_Injectable_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F50Plus.Location = New System.Drawing.Point(2457, 3447)
        Me.PrEP_CT_Injectable_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F50Plus.Name = "PrEP_CT_Injectable_F50Plus"
        Me.PrEP_CT_Injectable_F50Plus.ReadOnly = True
        Me.PrEP_CT_Injectable_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F50Plus.TabIndex = 22776
        Me.PrEP_CT_Injectable_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F45to49
        '
        Me.PrEP_CT_Injectable_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F45to49.Location = New System.Drawing.Point(2295, 3447)
        Me.PrEP_CT_Injectable_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F45to49.Name = "PrEP_CT_Injectable_F45to49"
        Me.PrEP_CT_Injectable_F45to49.ReadOnly = True
        Me.PrEP_CT_Injectable_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F45to49.TabIndex = 22775
        Me.PrEP_CT_Injectable_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F15to19
        '
        Me.PrEP_CT_Injectable_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F15to19.Location = New System.Drawing.Point(1323, 3447)
        Me.PrEP_CT_Injectable_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F15to19.Name = "PrEP_CT_Injectable_F15to19"
        Me.PrEP_CT_Injectable_F15to19.ReadOnly = True
        Me.PrEP_CT_Injectable_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F15to19.TabIndex = 22769
        Me.PrEP_CT_Injectable_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F40to44
        '
        Me.PrEP_CT_Injectable_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F40to44.Location = New System.Drawing.Point(2133, 3447)
        Me.PrEP_CT_Injectable_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F40to44.Name = "PrEP_CT_Injectable_F40to44"
        Me.PrEP_CT_Injectable_F40to44.ReadOnly = True
        Me.PrEP_CT_Injectable_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F40to44.TabIndex = 22774
        Me.PrEP_CT_Injectable_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F35to39
        '
        Me.PrEP_CT_Injectable_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F35to39.Location = New System.Drawing.Point(1971, 3447)
        Me.PrEP_CT_Injectable_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F35to39.Name = "PrEP_CT_Injectable_F35to39"
        Me.PrEP_CT_Injectable_F35to39.ReadOnly = True
        Me.PrEP_CT_Injectable_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F35to39.TabIndex = 22773
        Me.PrEP_CT_Injectable_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F30to34
        '
        Me.PrEP_CT_Injectable_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F30to34.Location = New System.Drawing.Point(1809, 3447)
        Me.PrEP_CT_Injectable_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F30to34.Name = "PrEP_CT_Injectable_F30to34"
        Me.PrEP_CT_Injectable_F30to34.ReadOnly = True
        Me.PrEP_CT_Injectable_F30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F30to34.TabIndex = 22772
        Me.PrEP_CT_Injectable_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F25to29
        '
        Me.PrEP_CT_Injectable_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F25to29.Location = New System.Drawing.Point(1647, 3447)
        Me.PrEP_CT_Injectable_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F25to29.Name = "PrEP_CT_Injectable_F25to29"
        Me.PrEP_CT_Injectable_F25to29.ReadOnly = True
        Me.PrEP_CT_Injectable_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F25to29.TabIndex = 22771
        Me.PrEP_CT_Injectable_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_F20to24
        '
        Me.PrEP_CT_Injectable_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_F20to24.Location = New System.Drawing.Point(1485, 3447)
        Me.PrEP_CT_Injectable_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_F20to24.Name = "PrEP_CT_Injectable_F20to24"
        Me.PrEP_CT_Injectable_F20to24.ReadOnly = True
        Me.PrEP_CT_Injectable_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_F20to24.TabIndex = 22770
        Me.PrEP_CT_Injectable_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M15to19
        '
        Me.PrEP_CT_Injectable_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M15to19.Location = New System.Drawing.Point(1323, 3366)
        Me.PrEP_CT_Injectable_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M15to19.Name = "PrEP_CT_Injectable_M15to19"
        Me.PrEP_CT_Injectable_M15to19.ReadOnly = True
        Me.PrEP_CT_Injectable_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M15to19.TabIndex = 22761
        Me.PrEP_CT_Injectable_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M20to24
        '
        Me.PrEP_CT_Injectable_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M20to24.Location = New System.Drawing.Point(1485, 3366)
        Me.PrEP_CT_Injectable_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M20to24.Name = "PrEP_CT_Injectable_M20to24"
        Me.PrEP_CT_Injectable_M20to24.ReadOnly = True
        Me.PrEP_CT_Injectable_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M20to24.TabIndex = 22762
        Me.PrEP_CT_Injectable_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M25to29
        '
        Me.PrEP_CT_Injectable_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M25to29.Location = New System.Drawing.Point(1647, 3366)
        Me.PrEP_CT_Injectable_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M25to29.Name = "PrEP_CT_Injectable_M25to29"
        Me.PrEP_CT_Injectable_M25to29.ReadOnly = True
        Me.PrEP_CT_Injectable_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M25to29.TabIndex = 22763
        Me.PrEP_CT_Injectable_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M30to34
        '
        Me.PrEP_CT_Injectable_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M30to34.Location = New System.Drawing.Point(1809, 3366)
        Me.PrEP_CT_Injectable_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M30to34.Name = "PrEP_CT_Injectable_M30to34"
        Me.PrEP_CT_Injectable_M30to34.ReadOnly = True
        Me.PrEP_CT_Injectable_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M30to34.TabIndex = 22764
        Me.PrEP_CT_Injectable_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M35to39
        '
        Me.PrEP_CT_Injectable_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M35to39.Location = New System.Drawing.Point(1971, 3366)
        Me.PrEP_CT_Injectable_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M35to39.Name = "PrEP_CT_Injectable_M35to39"
        Me.PrEP_CT_Injectable_M35to39.ReadOnly = True
        Me.PrEP_CT_Injectable_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M35to39.TabIndex = 22765
        Me.PrEP_CT_Injectable_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M40to44
        '
        Me.PrEP_CT_Injectable_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M40to44.Location = New System.Drawing.Point(2133, 3366)
        Me.PrEP_CT_Injectable_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M40to44.Name = "PrEP_CT_Injectable_M40to44"
        Me.PrEP_CT_Injectable_M40to44.ReadOnly = True
        Me.PrEP_CT_Injectable_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M40to44.TabIndex = 22766
        Me.PrEP_CT_Injectable_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M45to49
        '
        Me.PrEP_CT_Injectable_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Injectable_M45to49.Location = New System.Drawing.Point(2295, 3366)
        Me.PrEP_CT_Injectable_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Injectable_M45to49.Name = "PrEP_CT_Injectable_M45to49"
        Me.PrEP_CT_Injectable_M45to49.ReadOnly = True
        Me.PrEP_CT_Injectable_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Injectable_M45to49.TabIndex = 22767
        Me.PrEP_CT_Injectable_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Injectable_M50Plus
        '
        Me.PrEP_CT_Injectable_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Injectable_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText

    End Sub
End Class
