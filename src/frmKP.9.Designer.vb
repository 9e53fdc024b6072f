Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Me.KP_PREV_DeclineTest_PWID_M45to49.Location = New System.Drawing.Point(2013, 988)
        Me.KP_PREV_DeclineTest_PWID_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M45to49.Name = "KP_PREV_DeclineTest_PWID_M45to49"
        Me.KP_PREV_DeclineTest_PWID_M45to49.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M45to49.TabIndex = 20787
        Me.KP_PREV_DeclineTest_PWID_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M50Plus
        '
        Me.KP_PREV_DeclineTest_PWID_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M50Plus.Location = New System.Drawing.Point(2196, 988)
        Me.KP_PREV_DeclineTest_PWID_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M50Plus.Name = "KP_PREV_DeclineTest_PWID_M50Plus"
        Me.KP_PREV_DeclineTest_PWID_M50Plus.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M50Plus.TabIndex = 20788
        Me.KP_PREV_DeclineTest_PWID_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M20to24
        '
        Me.KP_PREV_DeclineTest_MSM_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M20to24.Location = New System.Drawing.Point(1098, 907)
        Me.KP_PREV_DeclineTest_MSM_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M20to24.Name = "KP_PREV_DeclineTest_MSM_M20to24"
        Me.KP_PREV_DeclineTest_MSM_M20to24.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M20to24.TabIndex = 20774
        Me.KP_PREV_DeclineTest_MSM_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M25to29
        '
        Me.KP_PREV_DeclineTest_MSM_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M25to29.Location = New System.Drawing.Point(1281, 907)
        Me.KP_PREV_DeclineTest_MSM_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M25to29.Name = "KP_PREV_DeclineTest_MSM_M25to29"
        Me.KP_PREV_DeclineTest_MSM_M25to29.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M25to29.TabIndex = 20775
        Me.KP_PREV_DeclineTest_MSM_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M30to34
        '
        Me.KP_PREV_DeclineTest_MSM_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M30to34.Location = New System.Drawing.Point(1464, 907)
        Me.KP_PREV_DeclineTest_MSM_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M30to34.Name = "KP_PREV_DeclineTest_MSM_M30to34"
        Me.KP_PREV_DeclineTest_MSM_M30to34.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M30to34.TabIndex = 20776
        Me.KP_PREV_DeclineTest_MSM_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M35to39
        '
        Me.KP_PREV_DeclineTest_MSM_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M35to39.Location = New System.Drawing.Point(1647, 907)
        Me.KP_PREV_DeclineTest_MSM_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M35to39.Name = "KP_PREV_DeclineTest_MSM_M35to39"
        Me.KP_PREV_DeclineTest_MSM_M35to39.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M35to39.TabIndex = 20777
        Me.KP_PREV_DeclineTest_MSM_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M40to44
        '
        Me.KP_PREV_DeclineTest_MSM_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M40to44.Location = New System.Drawing.Point(1830, 907)
        Me.KP_PREV_DeclineTest_MSM_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M40to44.Name = "KP_PREV_DeclineTest_MSM_M40to44"
        Me.KP_PREV_DeclineTest_MSM_M40to44.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M40to44.TabIndex = 20778
        Me.KP_PREV_DeclineTest_MSM_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M45to49
        '
        Me.KP_PREV_DeclineTest_MSM_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M45to49.Location = New System.Drawing.Point(2013, 907)
        Me.KP_PREV_DeclineTest_MSM_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M45to49.Name = "KP_PREV_DeclineTest_MSM_M45to49"
        Me.KP_PREV_DeclineTest_MSM_M45to49.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M45to49.TabIndex = 20779
        Me.KP_PREV_DeclineTest_MSM_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M50Plus
        '
        Me.KP_PREV_DeclineTest_MSM_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_MSM_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_MSM_M50Plus.Location = New System.Drawing.Point(2196, 907)
        Me.KP_PREV_DeclineTest_MSM_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_MSM_M50Plus.Name = "KP_PREV_DeclineTest_MSM_M50Plus"
        Me.KP_PREV_DeclineTest_MSM_M50Plus.ReadOnly = True
        Me.KP_PREV_DeclineTest_MSM_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_MSM_M50Plus.TabIndex = 20780
        Me.KP_PREV_DeclineTest_MSM_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F20to24
        '
        Me.KP_PREV_DeclineTest_FSW_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F20to24.Location = New System.Drawing.Point(1098, 826)
        Me.KP_PREV_DeclineTest_FSW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F20to24.Name = "KP_PREV_DeclineTest_FSW_F20to24"
        Me.KP_PREV_DeclineTest_FSW_F20to24.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F20to24.TabIndex = 20766
        Me.KP_PREV_DeclineTest_FSW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F25to29
        '
        Me.KP_PREV_DeclineTest_FSW_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F25to29.Location = New System.Drawing.Point(1281, 826)
        Me.KP_PREV_DeclineTest_FSW_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F25to29.Name = "KP_PREV_DeclineTest_FSW_F25to29"
        Me.KP_PREV_DeclineTest_FSW_F25to29.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F25to29.TabIndex = 20767
        Me.KP_PREV_DeclineTest_FSW_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F30to34
        '
        Me.KP_PREV_DeclineTest_FSW_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F30to34.Location = New System.Drawing.Point(1464, 826)
        Me.KP_PREV_DeclineTest_FSW_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F30to34.Name = "KP_PREV_DeclineTest_FSW_F30to34"
        Me.KP_PREV_DeclineTest_FSW_F30to34.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F30to34.TabIndex = 20768
        Me.KP_PREV_DeclineTest_FSW_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F35to39
        '
        Me.KP_PREV_DeclineTest_FSW_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F35to39.Location = New System.Drawing.Point(1647, 826)
        Me.KP_PREV_DeclineTest_FSW_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F35to39.Name = "KP_PREV_DeclineTest_FSW_F35to39"
        Me.KP_PREV_DeclineTest_FSW_F35to39.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F35to39.TabIndex = 20769
        Me.KP_PREV_DeclineTest_FSW_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F40to44
        '
        Me.KP_PREV_DeclineTest_FSW_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F40to44.Location = New System.Drawing.Point(1830, 826)
        Me.KP_PREV_DeclineTest_FSW_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F40to44.Name = "KP_PREV_DeclineTest_FSW_F40to44"
        Me.KP_PREV_DeclineTest_FSW_F40to44.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F40to44.TabIndex = 20770
        Me.KP_PREV_DeclineTest_FSW_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F45to49
        '
        Me.KP_PREV_DeclineTest_FSW_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F45to49.Location = New System.Drawing.Point(2013, 826)
        Me.KP_PREV_DeclineTest_FSW_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F45to49.Name = "KP_PREV_DeclineTest_FSW_F45to49"
        Me.KP_PREV_DeclineTest_FSW_F45to49.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F45to49.TabIndex = 20771
        Me.KP_PREV_DeclineTest_FSW_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F50Plus
        '
        Me.KP_PREV_DeclineTest_FSW_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_FSW_F50Plus.Location = New System.Drawing.Point(2196, 826)
        Me.KP_PREV_DeclineTest_FSW_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_F50Plus.Name = "KP_PREV_DeclineTest_FSW_F50Plus"
        Me.KP_PREV_DeclineTest_FSW_F50Plus.ReadOnly = True
        Me.KP_PREV_DeclineTest_FSW_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_FSW_F50Plus.TabIndex = 20772
        Me.KP_PREV_DeclineTest_FSW_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_PWID_F20to24
        '
        Me.KP_PREV_Known_PWID_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_PWID_F20to24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_PWID_F20to24.Location = New System.Drawing.Point(1098, 421)
        Me.KP_PREV_Known_PWID_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_PWID_F20to24.Name = "KP_PREV_Known_PWID_F20to24"
        Me.KP_PREV_Known_PWID_F20to24.ReadOnly = True
        Me.KP_PREV_Known_PWID_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_PWID_F20to24.TabIndex = 20726
        Me.KP_PREV_Known_PWID_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label90, 2)
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(2, 3492)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(908, 79)
        Me.Label90.TabIndex = 312
        Me.Label90.Text = "FSW"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label91, 11)
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(2, 3330)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(2596, 79)
        Me.Label91.TabIndex = 314
        Me.Label91.Text = "Number of KVP clients tested HIV positive"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label92, 2)
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(2, 3573)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(908, 79)
        Me.Label92.TabIndex = 304
        Me.Label92.Text = "MSM"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(575, 3735)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(335, 79)
        Me.Label93.TabIndex = 318
        Me.Label93.Text = "Female"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label95, 2)
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(2, 4140)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(908, 79)
        Me.Label95.TabIndex = 322
        Me.Label95.Text = "FSW"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KP_PREV_DeclineTest_FSW_FTotal
        '
        Me.KP_PREV_DeclineTest_FSW_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_FSW_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KP_PREV_DeclineTest_FSW_FTotal.Location = New System.Drawing.Point(2379, 826)
        Me.KP_PREV_DeclineTest_FSW_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_FSW_FTotal.Name = "KP_PREV_DeclineTest_FSW_FTotal"
        Me.KP_PREV_DeclineTest_FSW_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.KP_PREV_DeclineTest_FSW_FTotal.TabIndex = 4216
        Me.KP_PREV_DeclineTest_FSW_FTotal.TabStop = False
        Me.KP_PREV_DeclineTest_FSW_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(583, 171)
        Me.Label196.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(319, 79)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "FSW"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(583, 252)
        Me.Label197.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(96, 39)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "MSM"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 171)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label100, 4)
        Me.Label100.Size = New System.Drawing.Size(571, 322)
        Me.Label100.TabIndex = 246
        Me.Label100.Text = "Known Positive"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label101, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label102, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label103, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(575, 333)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(335, 160)
        Me.TableLayoutPanel5.TabIndex = 20629
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(168, 80)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(166, 79)
        Me.Label101.TabIndex = 254
        Me.Label101.Text = "Female"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(168, 1)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(166, 78)
        Me.Label102.TabIndex = 253
        Me.Label102.Text = "Male"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(1, 1)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.TableLayoutPanel5.SetRowSpan(Me.Label103, 2)
        Me.Label103.Size = New System.Drawing.Size(166, 158)
        Me.Label103.TabIndex = 248
        Me.Label103.Text = "PWID"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(2, 495)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label104, 4)
        Me.Label104.Size = New System.Drawing.Size(571, 322)
        Me.Label104.TabIndex = 252
        Me.Label104.Text = "Newly tested and / or referred for testing"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(2, 819)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label105, 4)
        Me.Label105.Size = New System.Drawing.Size(571, 322)
        Me.Label105.TabIndex = 254
        Me.Label105.Text = "Declined testing and / or referral"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label107, 11)
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(2, 1224)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(2596, 79)
        Me.Label107.TabIndex = 254
        Me.Label107.Text = "PP_PREV: Number of priority populations reached with standard HIV prevention inter" &
    "vention(s) that are evidence-based"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(2, 3654)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label109, 2)
        Me.Label109.Size = New System.Drawing.Size(571, 160)
        Me.Label109.TabIndex = 20885
        Me.Label109.Text = "PWID"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(580, 3654)
        Me.Label110.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(325, 79)
        Me.Label110.TabIndex = 20886
        Me.Label110.Text = "Male"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(583, 4302)
        Me.Label111.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(319, 79)
        Me.Label111.TabIndex = 316
        Me.Label111.Text = "Male"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label24, 11)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(2, 3978)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(2596, 79)
        Me.Label24.TabIndex = 20965
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label73, 11)
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(2, 3249)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(2596, 79)
        Me.Label73.TabIndex = 20966
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label74, 11)
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(2, 1143)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(2596, 79)
        Me.Label74.TabIndex = 20967
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(2, 1386)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label33, 2)
        Me.Label33.Size = New System.Drawing.Size(571, 160)
        Me.Label33.TabIndex = 247
        Me.Label33.Text = "Known Positive"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(2, 1548)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label106, 2)
        Me.Label106.Size = New System.Drawing.Size(571, 160)
        Me.Label106.TabIndex = 253
        Me.Label106.Text = "Newly tested and / or referred for testing"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(2, 1710)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label28, 2)
        Me.Label28.Size = New System.Drawing.Size(571, 160)
        Me.Label28.TabIndex = 255
        Me.Label28.Text = "Declined testing and / or referral"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(2, 1872)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label22, 2)
        Me.Label22.Size = New System.Drawing.Size(571, 160)
        Me.Label22.TabIndex = 256
        Me.Label22.Text = "Test not required based on risk assessment"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(2, 2115)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label79, 2)
        Me.Label79.Size = New System.Drawing.Size(571, 160)
        Me.Label79.TabIndex = 295
        Me.Label79.Text = "Clients of sex workers"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(2, 2277)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label97, 2)
        Me.Label97.Size = New System.Drawing.Size(571, 160)
        Me.Label97.TabIndex = 310
        Me.Label97.Text = "Displaced persons (e.g., refugees)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(2, 2439)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label80, 2)
        Me.Label80.Size = New System.Drawing.Size(571, 160)
        Me.Label80.TabIndex = 300
        Me.Label80.Text = "Fishing communities"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(2, 2601)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label81, 2)
        Me.Label81.Size = New System.Drawing.Size(571, 160)
        Me.Label81.TabIndex = 302
        Me.Label81.Text = "Military and other uniformed services (including police, border guards, and secur" &
    "ity workers)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(2, 2763)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label99, 2)
        Me.Label99.Size = New System.Drawing.Size(571, 160)
        Me.Label99.TabIndex = 312
        Me.Label99.Text = "Mobile Populations (e.g., migrant workers, truck drivers)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(2, 2925)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label82, 2)
        Me.Label82.Size = New System.Drawing.Size(571, 160)
        Me.Label82.TabIndex = 306
        Me.Label82.Text = "Non-injecting drug users"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(2, 3087)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label83, 2)
        Me.Label83.Size = New System.Drawing.Size(571, 160)
        Me.Label83.TabIndex = 308
        Me.Label83.Text = "Other priority population type (Describe in the narrative)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(2, 4464)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label68, 2)
        Me.Label68.Size = New System.Drawing.Size(571, 160)
        Me.Label68.TabIndex = 313
        Me.Label68.Text = "Priority Population (PP)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(2, 3816)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.TableLayoutPanel_KVP.SetRowSpan(Me.Label94, 2)
        Me.Label94.Size = New System.Drawing.Size(571, 160)
        Me.Label94.TabIndex = 320
        Me.Label94.Text = "Priority Population (PP)"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrEP
        '
        Me.PrEP.Controls.Add(Me.Panel5)
        Me.PrEP.Location = New System.Drawing.Point(4, 43)
        Me.PrEP.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.PrEP.Name = "PrEP"
        Me.PrEP.Padding = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.PrEP.Size = New System.Drawing.Size(2586, 1381)
        Me.PrEP.TabIndex = 1
        Me.PrEP.Text = "PrEP"
        Me.PrEP.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.AutoSize = True
        Me.Panel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.POSID1)
        Me.Panel5.Controls.Add(Me.TableLayoutPanel_PrEP)
        Me.Panel5.Controls.Add(Me.Label84)
        Me.Panel5.Controls.Add(Me.ComboPrEP_PopCategory)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(5, 7)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2576, 1367)
        Me.Panel5.TabIndex = 179
        '
        'POSID1
        '
        Me.POSID1.AutoSize = True
        Me.POSID1.Location = New System.Drawing.Point(1376, 19)
        Me.POSID1.Name = "POSID1"
        Me.POSID1.Size = New System.Drawing.Size(0, 32)
        Me.POSID1.TabIndex = 181
        '
        'TableLayoutPanel_PrEP
        '
        Me.TableLayoutPanel_PrEP.AutoSize = True
        Me.TableLayoutPanel_PrEP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_PrEP.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_PrEP.ColumnCount = 12
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 901.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 299.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_PrEP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 204.0!))
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label420, 7, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label419, 6, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label418, 5, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label414, 4, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label412, 3, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label411, 8, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label361, 9, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label349, 10, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label348, 11, 20)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label343, 0, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label415, 1, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label416, 1, 25)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label417, 1, 29)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_Total, 11, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_FTotal, 11, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_MTotal, 11, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label410, 1, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M40to44, 8, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.Label413, 1, 27)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_40to44, 8, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_25to29, 5, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_45to49, 9, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F50Plus, 10, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_50Plus, 10, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F35to39, 7, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_30to34, 6, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F20to24, 4, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M45to49, 9, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_35to39, 7, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_15to19, 3, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M35to39, 7, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F40to44, 8, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_TestResults_20to24, 4, 24)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M30to34, 6, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F25to29, 5, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F45to49, 9, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M25to29, 5, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M50Plus, 10, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_FTotal, 11, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M20to24, 4, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F30to34, 6, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F50Plus, 10, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_M15to19, 3, 22)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F45to49, 9, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F15to19, 3, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_F15to19, 3, 23)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F40to44, 8, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F35to39, 7, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F30to34, 6, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F25to29, 5, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_F20to24, 4, 45)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_MTotal, 11, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M50Plus, 10, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M45to49, 9, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M15to19, 3, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M40to44, 8, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M35to39, 7, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M30to34, 6, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M25to29, 5, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_OtherPrEP_M20to24, 4, 44)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_FTotal, 11, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F50Plus, 10, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F45to49, 9, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F15to19, 3, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F40to44, 8, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F35to39, 7, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F30to34, 6, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F25to29, 5, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_F20to24, 4, 43)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M15to19, 3, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M20to24, 4, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M25to29, 5, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M30to34, 6, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M35to39, 7, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M40to44, 8, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M45to49, 9, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_M50Plus, 10, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Injectable_MTotal, 11, 42)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F15to19, 3, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F20to24, 4, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F25to29, 5, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F30to34, 6, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F35to39, 7, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F40to44, 8, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F45to49, 9, 41)
        Me.TableLayoutPanel_PrEP.Controls.Add(Me.PrEP_CT_Oral_F50Plus, 10, 41)
    End Sub

End Class
