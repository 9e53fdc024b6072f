Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NAssess, 17, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NAssess, 18, 7)
        'TableLayoutPanel14
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 10
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(1039, 677)
        Me.TableLayoutPanel14.TabIndex = 13
        'F50Plus_NFood
        Me.F50Plus_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NFood.Location = New System.Drawing.Point(993, 629)
        Me.F50Plus_NFood.Name = "F50Plus_NFood"
        Me.F50Plus_NFood.ReadOnly = True
        Me.F50Plus_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_NFood.TabIndex = 9128
        Me.F50Plus_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_NFood
        Me.F25to49_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NFood.Location = New System.Drawing.Point(944, 629)
        Me.F25to49_NFood.Name = "F25to49_NFood"
        Me.F25to49_NFood.ReadOnly = True
        Me.F25to49_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_NFood.TabIndex = 9127
        Me.F25to49_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_NFood
        Me.F20to24_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NFood.Location = New System.Drawing.Point(895, 629)
        Me.F20to24_NFood.Name = "F20to24_NFood"
        Me.F20to24_NFood.ReadOnly = True
        Me.F20to24_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_NFood.TabIndex = 9126
        Me.F20to24_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F15to19_NFood
        Me.F15to19_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NFood.Location = New System.Drawing.Point(846, 629)
        Me.F15to19_NFood.Name = "F15to19_NFood"
        Me.F15to19_NFood.ReadOnly = True
        Me.F15to19_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_NFood.TabIndex = 9125
        Me.F15to19_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_NFood
        Me.F10to14_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NFood.Location = New System.Drawing.Point(797, 629)
        Me.F10to14_NFood.Name = "F10to14_NFood"
        Me.F10to14_NFood.ReadOnly = True
        Me.F10to14_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_NFood.TabIndex = 9124
        Me.F10to14_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_NFood
        Me.F5to9_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NFood.Location = New System.Drawing.Point(748, 629)
        Me.F5to9_NFood.Name = "F5to9_NFood"
        Me.F5to9_NFood.ReadOnly = True
        Me.F5to9_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_NFood.TabIndex = 9123
        Me.F5to9_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_NFood
        Me.F1to4_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NFood.Location = New System.Drawing.Point(699, 629)
        Me.F1to4_NFood.Name = "F1to4_NFood"
        Me.F1to4_NFood.ReadOnly = True
        Me.F1to4_NFood.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_NFood.TabIndex = 9122
        Me.F1to4_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FLT1_NFood
        Me.FLT1_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NFood.Location = New System.Drawing.Point(650, 629)
        Me.FLT1_NFood.Name = "FLT1_NFood"
        Me.FLT1_NFood.ReadOnly = True
        Me.FLT1_NFood.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_NFood.TabIndex = 9121
        Me.FLT1_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_NFood
        Me.M50Plus_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NFood.Location = New System.Drawing.Point(589, 629)
        Me.M50Plus_NFood.Name = "M50Plus_NFood"
        Me.M50Plus_NFood.ReadOnly = True
        Me.M50Plus_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_NFood.TabIndex = 9120
        Me.M50Plus_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_NFood
        Me.M25to49_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NFood.Location = New System.Drawing.Point(540, 629)
        Me.M25to49_NFood.Name = "M25to49_NFood"
        Me.M25to49_NFood.ReadOnly = True
        Me.M25to49_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_NFood.TabIndex = 9119
        Me.M25to49_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_NFood
        Me.M20to24_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NFood.Location = New System.Drawing.Point(491, 629)
        Me.M20to24_NFood.Name = "M20to24_NFood"
        Me.M20to24_NFood.ReadOnly = True
        Me.M20to24_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_NFood.TabIndex = 9118
        Me.M20to24_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M15to19_NFood
        Me.M15to19_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NFood.Location = New System.Drawing.Point(442, 629)
        Me.M15to19_NFood.Name = "M15to19_NFood"
        Me.M15to19_NFood.ReadOnly = True
        Me.M15to19_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_NFood.TabIndex = 9117
        Me.M15to19_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_NFood
        Me.M10to14_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NFood.Location = New System.Drawing.Point(393, 629)
        Me.M10to14_NFood.Name = "M10to14_NFood"
        Me.M10to14_NFood.ReadOnly = True
        Me.M10to14_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_NFood.TabIndex = 9116
        Me.M10to14_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M5to9_NFood
        Me.M5to9_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NFood.Location = New System.Drawing.Point(344, 629)
        Me.M5to9_NFood.Name = "M5to9_NFood"
        Me.M5to9_NFood.ReadOnly = True
        Me.M5to9_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_NFood.TabIndex = 9115
        Me.M5to9_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_NFood
        Me.M1to4_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NFood.Location = New System.Drawing.Point(295, 629)
        Me.M1to4_NFood.Name = "M1to4_NFood"
        Me.M1to4_NFood.ReadOnly = True
        Me.M1to4_NFood.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_NFood.TabIndex = 9114
        Me.M1to4_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MLT1_NFood
        Me.MLT1_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NFood.Location = New System.Drawing.Point(246, 629)
        Me.MLT1_NFood.Name = "MLT1_NFood"
        Me.MLT1_NFood.ReadOnly = True
        Me.MLT1_NFood.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_NFood.TabIndex = 9113
        Me.MLT1_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Total_NFood
        Me.Total_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NFood.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NFood.Location = New System.Drawing.Point(197, 629)
        Me.Total_NFood.Name = "Total_NFood"
        Me.Total_NFood.ReadOnly = True
        Me.Total_NFood.Size = New System.Drawing.Size(41, 22)
        Me.Total_NFood.TabIndex = 9131
        Me.Total_NFood.TabStop = False
        Me.Total_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F50Plus_NManourished
        Me.F50Plus_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NManourished.Location = New System.Drawing.Point(993, 557)
        Me.F50Plus_NManourished.Name = "F50Plus_NManourished"
        Me.F50Plus_NManourished.ReadOnly = True
        Me.F50Plus_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_NManourished.TabIndex = 9112
        Me.F50Plus_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_NManourished
        Me.F25to49_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NManourished.Location = New System.Drawing.Point(944, 557)
        Me.F25to49_NManourished.Name = "F25to49_NManourished"
        Me.F25to49_NManourished.ReadOnly = True
        Me.F25to49_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_NManourished.TabIndex = 9111
        Me.F25to49_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_NManourished
        Me.F20to24_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NManourished.Location = New System.Drawing.Point(895, 557)
        Me.F20to24_NManourished.Name = "F20to24_NManourished"
        Me.F20to24_NManourished.ReadOnly = True
        Me.F20to24_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_NManourished.TabIndex = 9110
        Me.F20to24_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F15to19_NManourished
        Me.F15to19_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NManourished.Location = New System.Drawing.Point(846, 557)
        Me.F15to19_NManourished.Name = "F15to19_NManourished"
        Me.F15to19_NManourished.ReadOnly = True
        Me.F15to19_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_NManourished.TabIndex = 9109
        Me.F15to19_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_NManourished
        Me.F10to14_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NManourished.Location = New System.Drawing.Point(797, 557)
        Me.F10to14_NManourished.Name = "F10to14_NManourished"
        Me.F10to14_NManourished.ReadOnly = True
        Me.F10to14_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_NManourished.TabIndex = 9108
        Me.F10to14_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_NManourished
        Me.F5to9_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NManourished.Location = New System.Drawing.Point(748, 557)
        Me.F5to9_NManourished.Name = "F5to9_NManourished"
        Me.F5to9_NManourished.ReadOnly = True
        Me.F5to9_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_NManourished.TabIndex = 9107
        Me.F5to9_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_NManourished
        Me.F1to4_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NManourished.Location = New System.Drawing.Point(699, 557)
        Me.F1to4_NManourished.Name = "F1to4_NManourished"
        Me.F1to4_NManourished.ReadOnly = True
        Me.F1to4_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_NManourished.TabIndex = 9106
        Me.F1to4_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FLT1_NManourished
        Me.FLT1_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NManourished.Location = New System.Drawing.Point(650, 557)
        Me.FLT1_NManourished.Name = "FLT1_NManourished"
        Me.FLT1_NManourished.ReadOnly = True
        Me.FLT1_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_NManourished.TabIndex = 9105
        Me.FLT1_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_NManourished
        Me.M50Plus_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NManourished.Location = New System.Drawing.Point(589, 557)
        Me.M50Plus_NManourished.Name = "M50Plus_NManourished"
        Me.M50Plus_NManourished.ReadOnly = True
        Me.M50Plus_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_NManourished.TabIndex = 9104
        Me.M50Plus_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_NManourished
        Me.M25to49_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NManourished.Location = New System.Drawing.Point(540, 557)
        Me.M25to49_NManourished.Name = "M25to49_NManourished"
        Me.M25to49_NManourished.ReadOnly = True
        Me.M25to49_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_NManourished.TabIndex = 9103
        Me.M25to49_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_NManourished
        Me.M20to24_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NManourished.Location = New System.Drawing.Point(491, 557)
        Me.M20to24_NManourished.Name = "M20to24_NManourished"
        Me.M20to24_NManourished.ReadOnly = True
        Me.M20to24_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_NManourished.TabIndex = 9102
        Me.M20to24_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M15to19_NManourished
        Me.M15to19_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NManourished.Location = New System.Drawing.Point(442, 557)
        Me.M15to19_NManourished.Name = "M15to19_NManourished"
        Me.M15to19_NManourished.ReadOnly = True
        Me.M15to19_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_NManourished.TabIndex = 9101
        Me.M15to19_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_NManourished
        Me.M10to14_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NManourished.Location = New System.Drawing.Point(393, 557)
        Me.M10to14_NManourished.Name = "M10to14_NManourished"
        Me.M10to14_NManourished.ReadOnly = True
        Me.M10to14_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_NManourished.TabIndex = 9100
        Me.M10to14_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M5to9_NManourished
        Me.M5to9_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NManourished.Location = New System.Drawing.Point(344, 557)
        Me.M5to9_NManourished.Name = "M5to9_NManourished"
        Me.M5to9_NManourished.ReadOnly = True
        Me.M5to9_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_NManourished.TabIndex = 9099
        Me.M5to9_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_NManourished
        Me.M1to4_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NManourished.Location = New System.Drawing.Point(295, 557)
        Me.M1to4_NManourished.Name = "M1to4_NManourished"
        Me.M1to4_NManourished.ReadOnly = True
        Me.M1to4_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_NManourished.TabIndex = 9098
        Me.M1to4_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MLT1_NManourished
        Me.MLT1_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NManourished.Location = New System.Drawing.Point(246, 557)
        Me.MLT1_NManourished.Name = "MLT1_NManourished"
        Me.MLT1_NManourished.ReadOnly = True
        Me.MLT1_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_NManourished.TabIndex = 9097
        Me.MLT1_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Total_NManourished
        Me.Total_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NManourished.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NManourished.Location = New System.Drawing.Point(197, 557)
        Me.Total_NManourished.Name = "Total_NManourished"
        Me.Total_NManourished.ReadOnly = True
        Me.Total_NManourished.Size = New System.Drawing.Size(41, 22)
        Me.Total_NManourished.TabIndex = 9130
        Me.Total_NManourished.TabStop = False
        Me.Total_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_NewCare
        Me.F1to4_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NewCare.Location = New System.Drawing.Point(699, 125)
        Me.F1to4_NewCare.Name = "F1to4_NewCare"
        Me.F1to4_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_NewCare.TabIndex = 9010
        Me.F1to4_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_NewCare
        Me.F5to9_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NewCare.Location = New System.Drawing.Point(748, 125)
        Me.F5to9_NewCare.Name = "F5to9_NewCare"
        Me.F5to9_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_NewCare.TabIndex = 9011
        Me.F5to9_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MLT1_NewCare
        Me.MLT1_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NewCare.Location = New System.Drawing.Point(246, 125)
        Me.MLT1_NewCare.Name = "MLT1_NewCare"
        Me.MLT1_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_NewCare.TabIndex = 9001
        Me.MLT1_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_NewCare
        Me.M1to4_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NewCare.Location = New System.Drawing.Point(295, 125)
        Me.M1to4_NewCare.Name = "M1to4_NewCare"
        Me.M1to4_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_NewCare.TabIndex = 9002
        Me.M1to4_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(246, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(41, 70)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "<1 year"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(295, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 70)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "1-4 years"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(344, 29)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 70)
        Me.Label62.TabIndex = 126
        Me.Label62.Text = "5-9 years"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(393, 29)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(41, 70)
        Me.Label96.TabIndex = 246
        Me.Label96.Text = "10-14 years"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'M5to9_NewCare
        Me.M5to9_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NewCare.Location = New System.Drawing.Point(344, 125)
        Me.M5to9_NewCare.Name = "M5to9_NewCare"
        Me.M5to9_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_NewCare.TabIndex = 9003
        Me.M5to9_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_NewCare
        Me.M10to14_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NewCare.Location = New System.Drawing.Point(393, 125)
        Me.M10to14_NewCare.Name = "M10to14_NewCare"
        Me.M10to14_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_NewCare.TabIndex = 9004
        Me.M10to14_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(442, 29)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(41, 70)
        Me.Label97.TabIndex = 127
        Me.Label97.Text = "15-19 years"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'M15to19_NewCare
        Me.M15to19_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NewCare.Location = New System.Drawing.Point(442, 125)
        Me.M15to19_NewCare.Name = "M15to19_NewCare"
        Me.M15to19_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_NewCare.TabIndex = 9005
        Me.M15to19_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(491, 29)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(41, 70)
        Me.Label98.TabIndex = 129
        Me.Label98.Text = "20-24 year"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(540, 29)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(41, 70)
        Me.Label101.TabIndex = 130
        Me.Label101.Text = "25-49 years"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(589, 29)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(41, 70)
        Me.Label111.TabIndex = 131
        Me.Label111.Text = "50+ years"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'FLT1_NewCare
        Me.FLT1_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NewCare.Location = New System.Drawing.Point(650, 125)
        Me.FLT1_NewCare.Name = "FLT1_NewCare"
        Me.FLT1_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_NewCare.TabIndex = 9009
        Me.FLT1_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(650, 29)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(41, 70)
        Me.Label112.TabIndex = 248
        Me.Label112.Text = "<1 year"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Location = New System.Drawing.Point(699, 29)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(41, 70)
        Me.Label113.TabIndex = 249
        Me.Label113.Text = "1-4 years"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Location = New System.Drawing.Point(748, 29)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 70)
        Me.Label114.TabIndex = 250
        Me.Label114.Text = "5-9 years"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Location = New System.Drawing.Point(797, 29)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(41, 70)
        Me.Label115.TabIndex = 255
        Me.Label115.Text = "10-14 years"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(846, 29)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 70)
        Me.Label116.TabIndex = 251
        Me.Label116.Text = "15-19 years"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(895, 29)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 70)
        Me.Label117.TabIndex = 252
        Me.Label117.Text = "20-24 year"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(944, 29)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 70)
        Me.Label118.TabIndex = 253
        Me.Label118.Text = "25-49 years"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Blue
        Me.Label119.Location = New System.Drawing.Point(993, 29)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(41, 70)
        Me.Label119.TabIndex = 254
        Me.Label119.Text = "50+ years"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label120
        Me.Label120.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel14.SetColumnSpan(Me.Label120, 8)
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(647, 2)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(390, 25)
        Me.Label120.TabIndex = 3
        Me.Label120.Text = "Females"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label121
        Me.Label121.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel14.SetColumnSpan(Me.Label121, 8)
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(243, 2)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(390, 25)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "Males"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'F15to19_NewCare
        Me.F15to19_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NewCare.Location = New System.Drawing.Point(846, 125)
        Me.F15to19_NewCare.Name = "F15to19_NewCare"
        Me.F15to19_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_NewCare.TabIndex = 9013
        Me.F15to19_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_NewCare
        Me.F10to14_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NewCare.Location = New System.Drawing.Point(797, 125)
        Me.F10to14_NewCare.Name = "F10to14_NewCare"
        Me.F10to14_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_NewCare.TabIndex = 9012
        Me.F10to14_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_NewCare
        Me.M50Plus_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NewCare.Location = New System.Drawing.Point(589, 125)
        Me.M50Plus_NewCare.Name = "M50Plus_NewCare"
        Me.M50Plus_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_NewCare.TabIndex = 9008
        Me.M50Plus_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_NewCare
        Me.M25to49_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NewCare.Location = New System.Drawing.Point(540, 125)
        Me.M25to49_NewCare.Name = "M25to49_NewCare"
        Me.M25to49_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_NewCare.TabIndex = 9007
        Me.M25to49_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_NewCare
        Me.M20to24_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NewCare.Location = New System.Drawing.Point(491, 125)
        Me.M20to24_NewCare.Name = "M20to24_NewCare"
        Me.M20to24_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_NewCare.TabIndex = 9006
        Me.M20to24_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_NewCare
        Me.F20to24_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NewCare.Location = New System.Drawing.Point(895, 125)
        Me.F20to24_NewCare.Name = "F20to24_NewCare"
        Me.F20to24_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_NewCare.TabIndex = 9014
        Me.F20to24_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_NewCare
        Me.F25to49_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NewCare.Location = New System.Drawing.Point(944, 125)
        Me.F25to49_NewCare.Name = "F25to49_NewCare"
        Me.F25to49_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_NewCare.TabIndex = 9015
        Me.F25to49_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F50Plus_NewCare
        Me.F50Plus_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NewCare.Location = New System.Drawing.Point(993, 125)
        Me.F50Plus_NewCare.Name = "F50Plus_NewCare"
        Me.F50Plus_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_NewCare.TabIndex = 9016
        Me.F50Plus_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(5, 101)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(183, 70)
        Me.Label122.TabIndex = 256
        Me.Label122.Text = "Number of clients newly enrolled in clinical care during the reporting period"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(5, 173)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(180, 70)
        Me.Label123.TabIndex = 257
        Me.Label123.Text = "Number of clients newly initiated on ART during the reporting period"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(5, 245)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(159, 70)
        Me.Label124.TabIndex = 258
        Me.Label124.Text = "Number of persons who received care during the reporting period"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_14
        Me.Label_14.AutoSize = True
        Me.Label_14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_14.Location = New System.Drawing.Point(5, 317)
        Me.Label_14.Name = "Label_14"
        Me.Label_14.Size = New System.Drawing.Size(181, 70)
        Me.Label_14.TabIndex = 109
        Me.Label_14.Text = "Number of PLHIV who were screened for TB symptoms at the last clinical visit duri" & _
    "ng the reporting period"
        Me.Label_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MLT1_NewART
        Me.MLT1_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NewART.Location = New System.Drawing.Point(246, 197)
        Me.MLT1_NewART.Name = "MLT1_NewART"
        Me.MLT1_NewART.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_NewART.TabIndex = 9017
        Me.MLT1_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_NewART
        Me.M1to4_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NewART.Location = New System.Drawing.Point(295, 197)
        Me.M1to4_NewART.Name = "M1to4_NewART"
        Me.M1to4_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_NewART.TabIndex = 9018
        Me.M1to4_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M5to9_NewART
        Me.M5to9_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NewART.Location = New System.Drawing.Point(344, 197)
        Me.M5to9_NewART.Name = "M5to9_NewART"
        Me.M5to9_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_NewART.TabIndex = 9019
        Me.M5to9_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_NewART
        Me.M20to24_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NewART.Location = New System.Drawing.Point(491, 197)
        Me.M20to24_NewART.Name = "M20to24_NewART"
        Me.M20to24_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_NewART.TabIndex = 9022
        Me.M20to24_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_NewART
        Me.M25to49_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NewART.Location = New System.Drawing.Point(540, 197)
        Me.M25to49_NewART.Name = "M25to49_NewART"
        Me.M25to49_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_NewART.TabIndex = 9023
        Me.M25to49_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_NewART
        Me.M50Plus_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NewART.Location = New System.Drawing.Point(589, 197)
        Me.M50Plus_NewART.Name = "M50Plus_NewART"
        Me.M50Plus_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_NewART.TabIndex = 9024
        Me.M50Plus_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FLT1_NewART
        Me.FLT1_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NewART.Location = New System.Drawing.Point(650, 197)
        Me.FLT1_NewART.Name = "FLT1_NewART"
        Me.FLT1_NewART.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_NewART.TabIndex = 9025
        Me.FLT1_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_NewART
        Me.F5to9_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NewART.Location = New System.Drawing.Point(748, 197)
        Me.F5to9_NewART.Name = "F5to9_NewART"
        Me.F5to9_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_NewART.TabIndex = 9027
        Me.F5to9_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_NewART
        Me.F1to4_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NewART.Location = New System.Drawing.Point(699, 197)
        Me.F1to4_NewART.Name = "F1to4_NewART"
        Me.F1to4_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_NewART.TabIndex = 9026
        Me.F1to4_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_NewART
        Me.F10to14_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NewART.Location = New System.Drawing.Point(797, 197)
        Me.F10to14_NewART.Name = "F10to14_NewART"
        Me.F10to14_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_NewART.TabIndex = 9028
        Me.F10to14_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F15to19_NewART
        Me.F15to19_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NewART.Location = New System.Drawing.Point(846, 197)
        Me.F15to19_NewART.Name = "F15to19_NewART"
        Me.F15to19_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_NewART.TabIndex = 9029
        Me.F15to19_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_NewART
        Me.F20to24_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NewART.Location = New System.Drawing.Point(895, 197)
        Me.F20to24_NewART.Name = "F20to24_NewART"
        Me.F20to24_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_NewART.TabIndex = 9030
        Me.F20to24_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_NewART
        Me.F25to49_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NewART.Location = New System.Drawing.Point(944, 197)
        Me.F25to49_NewART.Name = "F25to49_NewART"
        Me.F25to49_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_NewART.TabIndex = 9031
        Me.F25to49_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F50Plus_NewART
        Me.F50Plus_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NewART.Location = New System.Drawing.Point(993, 197)
        Me.F50Plus_NewART.Name = "F50Plus_NewART"
        Me.F50Plus_NewART.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_NewART.TabIndex = 9032
        Me.F50Plus_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M15to19_NewART
        Me.M15to19_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NewART.Location = New System.Drawing.Point(442, 197)
        Me.M15to19_NewART.Name = "M15to19_NewART"
        Me.M15to19_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_NewART.TabIndex = 9021
        Me.M15to19_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_NewART
        Me.M10to14_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NewART.Location = New System.Drawing.Point(393, 197)
        Me.M10to14_NewART.Name = "M10to14_NewART"
        Me.M10to14_NewART.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_NewART.TabIndex = 9020
        Me.M10to14_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M15to19_RecCare
        Me.M15to19_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_RecCare.Location = New System.Drawing.Point(442, 269)
        Me.M15to19_RecCare.Name = "M15to19_RecCare"
        Me.M15to19_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_RecCare.TabIndex = 9037
        Me.M15to19_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MLT1_RecCare
        Me.MLT1_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_RecCare.Location = New System.Drawing.Point(246, 269)
        Me.MLT1_RecCare.Name = "MLT1_RecCare"
        Me.MLT1_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_RecCare.TabIndex = 9033
        Me.MLT1_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_RecCare
        Me.M1to4_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_RecCare.Location = New System.Drawing.Point(295, 269)
        Me.M1to4_RecCare.Name = "M1to4_RecCare"
        Me.M1to4_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_RecCare.TabIndex = 9034
        Me.M1to4_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M5to9_RecCare
        Me.M5to9_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_RecCare.Location = New System.Drawing.Point(344, 269)
        Me.M5to9_RecCare.Name = "M5to9_RecCare"
        Me.M5to9_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_RecCare.TabIndex = 9035
        Me.M5to9_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_RecCare
        Me.F20to24_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_RecCare.Location = New System.Drawing.Point(895, 269)
        Me.F20to24_RecCare.Name = "F20to24_RecCare"
        Me.F20to24_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_RecCare.TabIndex = 9046
        Me.F20to24_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F15to19_RecCare
        Me.F15to19_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_RecCare.Location = New System.Drawing.Point(846, 269)
        Me.F15to19_RecCare.Name = "F15to19_RecCare"
        Me.F15to19_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_RecCare.TabIndex = 9045
        Me.F15to19_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_RecCare
        Me.F10to14_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_RecCare.Location = New System.Drawing.Point(797, 269)
        Me.F10to14_RecCare.Name = "F10to14_RecCare"
        Me.F10to14_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_RecCare.TabIndex = 9044
        Me.F10to14_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_RecCare
        Me.F5to9_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_RecCare.Location = New System.Drawing.Point(748, 269)
        Me.F5to9_RecCare.Name = "F5to9_RecCare"
        Me.F5to9_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_RecCare.TabIndex = 9043
        Me.F5to9_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_RecCare
        Me.F1to4_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_RecCare.Location = New System.Drawing.Point(699, 269)
        Me.F1to4_RecCare.Name = "F1to4_RecCare"
        Me.F1to4_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_RecCare.TabIndex = 9042
        Me.F1to4_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FLT1_RecCare
        Me.FLT1_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_RecCare.Location = New System.Drawing.Point(650, 269)
        Me.FLT1_RecCare.Name = "FLT1_RecCare"
        Me.FLT1_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_RecCare.TabIndex = 9041
        Me.FLT1_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_RecCare
        Me.M50Plus_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_RecCare.Location = New System.Drawing.Point(589, 269)
        Me.M50Plus_RecCare.Name = "M50Plus_RecCare"
        Me.M50Plus_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_RecCare.TabIndex = 9040
        Me.M50Plus_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_RecCare
        Me.M25to49_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_RecCare.Location = New System.Drawing.Point(540, 269)
        Me.M25to49_RecCare.Name = "M25to49_RecCare"
        Me.M25to49_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_RecCare.TabIndex = 9039
        Me.M25to49_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_RecCare
        Me.M20to24_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_RecCare.Location = New System.Drawing.Point(491, 269)
        Me.M20to24_RecCare.Name = "M20to24_RecCare"
        Me.M20to24_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_RecCare.TabIndex = 9038
        Me.M20to24_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_RecCare
        Me.F25to49_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_RecCare.Location = New System.Drawing.Point(944, 269)
        Me.F25to49_RecCare.Name = "F25to49_RecCare"
        Me.F25to49_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_RecCare.TabIndex = 9047
        Me.F25to49_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_RecCare
        Me.M10to14_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_RecCare.Location = New System.Drawing.Point(393, 269)
        Me.M10to14_RecCare.Name = "M10to14_RecCare"
        Me.M10to14_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_RecCare.TabIndex = 9036
        Me.M10to14_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F50Plus_RecCare
        Me.F50Plus_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_RecCare.Location = New System.Drawing.Point(993, 269)
        Me.F50Plus_RecCare.Name = "F50Plus_RecCare"
        Me.F50Plus_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_RecCare.TabIndex = 9048
        Me.F50Plus_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F50Plus_TBScreen
        Me.F50Plus_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_TBScreen.Location = New System.Drawing.Point(993, 341)
        Me.F50Plus_TBScreen.Name = "F50Plus_TBScreen"
        Me.F50Plus_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_TBScreen.TabIndex = 9064
        Me.F50Plus_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F25to49_TBScreen
        Me.F25to49_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_TBScreen.Location = New System.Drawing.Point(944, 341)
        Me.F25to49_TBScreen.Name = "F25to49_TBScreen"
        Me.F25to49_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_TBScreen.TabIndex = 9063
        Me.F25to49_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F20to24_TBScreen
        Me.F20to24_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_TBScreen.Location = New System.Drawing.Point(895, 341)
        Me.F20to24_TBScreen.Name = "F20to24_TBScreen"
        Me.F20to24_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_TBScreen.TabIndex = 9062
        Me.F20to24_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F15to19_TBScreen
        Me.F15to19_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_TBScreen.Location = New System.Drawing.Point(846, 341)
        Me.F15to19_TBScreen.Name = "F15to19_TBScreen"
        Me.F15to19_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_TBScreen.TabIndex = 9061
        Me.F15to19_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F10to14_TBScreen
        Me.F10to14_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_TBScreen.Location = New System.Drawing.Point(797, 341)
        Me.F10to14_TBScreen.Name = "F10to14_TBScreen"
        Me.F10to14_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_TBScreen.TabIndex = 9060
        Me.F10to14_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F5to9_TBScreen
        Me.F5to9_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_TBScreen.Location = New System.Drawing.Point(748, 341)
        Me.F5to9_TBScreen.Name = "F5to9_TBScreen"
        Me.F5to9_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_TBScreen.TabIndex = 9059
        Me.F5to9_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'F1to4_TBScreen
        Me.F1to4_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_TBScreen.Location = New System.Drawing.Point(699, 341)
        Me.F1to4_TBScreen.Name = "F1to4_TBScreen"
        Me.F1to4_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_TBScreen.TabIndex = 9058
        Me.F1to4_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'FLT1_TBScreen
        Me.FLT1_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_TBScreen.Location = New System.Drawing.Point(650, 341)
        Me.FLT1_TBScreen.Name = "FLT1_TBScreen"
        Me.FLT1_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_TBScreen.TabIndex = 9057
        Me.FLT1_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M50Plus_TBScreen
        Me.M50Plus_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_TBScreen.Location = New System.Drawing.Point(589, 341)
        Me.M50Plus_TBScreen.Name = "M50Plus_TBScreen"
        Me.M50Plus_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_TBScreen.TabIndex = 9056
        Me.M50Plus_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M25to49_TBScreen
        Me.M25to49_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_TBScreen.Location = New System.Drawing.Point(540, 341)
        Me.M25to49_TBScreen.Name = "M25to49_TBScreen"
        Me.M25to49_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_TBScreen.TabIndex = 9055
        Me.M25to49_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M20to24_TBScreen
        Me.M20to24_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_TBScreen.Location = New System.Drawing.Point(491, 341)
        Me.M20to24_TBScreen.Name = "M20to24_TBScreen"
        Me.M20to24_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_TBScreen.TabIndex = 9054
        Me.M20to24_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M15to19_TBScreen
        Me.M15to19_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_TBScreen.Location = New System.Drawing.Point(442, 341)
        Me.M15to19_TBScreen.Name = "M15to19_TBScreen"
        Me.M15to19_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_TBScreen.TabIndex = 9053
        Me.M15to19_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M10to14_TBScreen
        Me.M10to14_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_TBScreen.Location = New System.Drawing.Point(393, 341)
        Me.M10to14_TBScreen.Name = "M10to14_TBScreen"
        Me.M10to14_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_TBScreen.TabIndex = 9052
        Me.M10to14_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M5to9_TBScreen
        Me.M5to9_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_TBScreen.Location = New System.Drawing.Point(344, 341)
        Me.M5to9_TBScreen.Name = "M5to9_TBScreen"
        Me.M5to9_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_TBScreen.TabIndex = 9051
        Me.M5to9_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'M1to4_TBScreen
        Me.M1to4_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_TBScreen.Location = New System.Drawing.Point(295, 341)
        Me.M1to4_TBScreen.Name = "M1to4_TBScreen"
        Me.M1to4_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_TBScreen.TabIndex = 9050
        Me.M1to4_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MLT1_TBScreen
        Me.MLT1_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_TBScreen.Location = New System.Drawing.Point(246, 341)
        Me.MLT1_TBScreen.Name = "MLT1_TBScreen"
        Me.MLT1_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_TBScreen.TabIndex = 9049
        Me.MLT1_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.ButtonFace
    End Sub

End Class
