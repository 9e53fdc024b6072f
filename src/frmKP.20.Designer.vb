Partial Class frmKP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        '
        'Label211
        '
        Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label211.Location = New System.Drawing.Point(714, 2247)
        Label211.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(129, 86)
        Label211.TabIndex = 0
        Label211.Text = "25-29 years"
        Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Label212.AutoSize = True
        Label212.BackColor = System.Drawing.SystemColors.ButtonFace
        Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label212.Location = New System.Drawing.Point(573, 2247)
        Label212.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(129, 86)
        Label212.TabIndex = 0
        Label212.Text = "20-24 years"
        Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.BackColor = System.Drawing.SystemColors.ButtonFace
        Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label213.Location = New System.Drawing.Point(432, 2247)
        Label213.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(129, 86)
        Label213.TabIndex = 0
        Label213.Text = "15-19 years"
        Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label216.Location = New System.Drawing.Point(185, 2690)
        Label216.Margin = New System.Windows.Forms.Padding(0)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(240, 69)
        Label216.TabIndex = 0
        Label216.Text = "Un-Assisted"
        Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Label219.AutoSize = True
        Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label219.Location = New System.Drawing.Point(185, 2619)
        Label219.Margin = New System.Windows.Forms.Padding(0)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(240, 69)
        Label219.TabIndex = 0
        Label219.Text = "Assisted"
        Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Label220.AutoSize = True
        Label220.Dock = System.Windows.Forms.DockStyle.Fill
        Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label220.Location = New System.Drawing.Point(2, 2619)
        Label220.Margin = New System.Windows.Forms.Padding(0)
        Label220.Name = "Label220"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label220, 2)
        Label220.Size = New System.Drawing.Size(181, 140)
        Label220.TabIndex = 0
        Label220.Text = "Other"
        Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Label223.AutoSize = True
        Label223.Dock = System.Windows.Forms.DockStyle.Fill
        Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label223.Location = New System.Drawing.Point(185, 2548)
        Label223.Margin = New System.Windows.Forms.Padding(0)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(240, 69)
        Label223.TabIndex = 0
        Label223.Text = "Un-Assisted"
        Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.TabIndex = 21680
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.TabIndex = 21679
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.TabIndex = 21678
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.TabIndex = 21677
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.TabIndex = 21676
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.TabIndex = 21675
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.TabIndex = 21674
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.TabIndex = 21673
        HTS_SELF_Other_LinkedCTC_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.TabIndex = 21672
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.TabIndex = 21671
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.TabIndex = 21670
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.TabIndex = 21669
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.TabIndex = 21668
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.TabIndex = 21667
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.TabIndex = 21666
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19
        '
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 2697)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.Name = "HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19"
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.TabIndex = 21665
        HTS_SELF_Other_LinkedCTC_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F50Plus
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F50Plus"
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.TabIndex = 21664
        HTS_SELF_Other_LinkedCTC_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F45to49
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F45to49"
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.TabIndex = 21663
        HTS_SELF_Other_LinkedCTC_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F40to44
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F40to44"
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.TabIndex = 21662
        HTS_SELF_Other_LinkedCTC_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F35to39
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F35to39"
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.TabIndex = 21661
        HTS_SELF_Other_LinkedCTC_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F30to34
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F30to34"
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.TabIndex = 21660
        HTS_SELF_Other_LinkedCTC_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F25to29
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F25to29"
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.TabIndex = 21659
        HTS_SELF_Other_LinkedCTC_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F20to24
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F20to24"
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.TabIndex = 21658
        HTS_SELF_Other_LinkedCTC_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_F15to19
        '
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.Name = "HTS_SELF_Other_LinkedCTC_Assisted_F15to19"
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.TabIndex = 21657
        HTS_SELF_Other_LinkedCTC_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M50Plus
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M50Plus"
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.TabIndex = 21656
        HTS_SELF_Other_LinkedCTC_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M45to49
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M45to49"
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.TabIndex = 21655
        HTS_SELF_Other_LinkedCTC_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M40to44
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M40to44"
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.TabIndex = 21654
        HTS_SELF_Other_LinkedCTC_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M35to39
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.Location = New System.Drawing.Point(996, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M35to39"
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.TabIndex = 21653
        HTS_SELF_Other_LinkedCTC_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M30to34
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.Location = New System.Drawing.Point(855, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M30to34"
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.TabIndex = 21652
        HTS_SELF_Other_LinkedCTC_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M25to29
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.Location = New System.Drawing.Point(714, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M25to29"
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.TabIndex = 21651
        HTS_SELF_Other_LinkedCTC_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M20to24
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.Location = New System.Drawing.Point(573, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M20to24"
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.TabIndex = 21650
        HTS_SELF_Other_LinkedCTC_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_LinkedCTC_Assisted_M15to19
        '
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.Location = New System.Drawing.Point(432, 2626)
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.Name = "HTS_SELF_Other_LinkedCTC_Assisted_M15to19"
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.TabIndex = 21649
        HTS_SELF_Other_LinkedCTC_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Dock = System.Windows.Forms.DockStyle.Fill
        Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label226.Location = New System.Drawing.Point(185, 2477)
        Label226.Margin = New System.Windows.Forms.Padding(0)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(240, 69)
        Label226.TabIndex = 0
        Label226.Text = "Assisted"
        Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Label227.AutoSize = True
        Label227.Dock = System.Windows.Forms.DockStyle.Fill
        Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.Location = New System.Drawing.Point(2, 2477)
        Label227.Margin = New System.Windows.Forms.Padding(0)
        Label227.Name = "Label227"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label227, 2)
        Label227.Size = New System.Drawing.Size(181, 140)
        Label227.TabIndex = 0
        Label227.Text = "Sex Partner"
        Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.TabIndex = 21648
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.TabIndex = 21647
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.TabIndex = 21646
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.TabIndex = 21645
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.TabIndex = 21644
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.TabIndex = 21643
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.TabIndex = 21642
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.TabIndex = 21641
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.TabIndex = 21640
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.TabIndex = 21639
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.TabIndex = 21638
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.TabIndex = 21637
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.TabIndex = 21636
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.TabIndex = 21635
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.TabIndex = 21634
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19
        '
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 2555)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.Name = "HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19"
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.TabIndex = 21633
        HTS_SELF_SexPartner_LinkedCTC_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.TabIndex = 21630
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.TabIndex = 21629
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.TabIndex = 21628
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.TabIndex = 21627
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.TabIndex = 21626
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.TabIndex = 21625
        HTS_SELF_SexPartner_LinkedCTC_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.TabIndex = 21624
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49"
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.TabIndex = 21623
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44
        '
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2484)
        HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
    End Sub

End Class
