Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Total_TBScreen
        '
        Me.Total_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_TBScreen.BackColor = System.Drawing.SystemColors.Info
        Me.Total_TBScreen.Location = New System.Drawing.Point(262, 419)
        Me.Total_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_TBScreen.Name = "Total_TBScreen"
        Me.Total_TBScreen.ReadOnly = True
        Me.Total_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.Total_TBScreen.TabIndex = 9084
        Me.Total_TBScreen.TabStop = False
        Me.Total_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_IPT
        '
        Me.Total_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_IPT.BackColor = System.Drawing.SystemColors.Info
        Me.Total_IPT.Location = New System.Drawing.Point(262, 507)
        Me.Total_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_IPT.Name = "Total_IPT"
        Me.Total_IPT.ReadOnly = True
        Me.Total_IPT.Size = New System.Drawing.Size(53, 22)
        Me.Total_IPT.TabIndex = 9085
        Me.Total_IPT.TabStop = False
        Me.Total_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Location = New System.Drawing.Point(842, 2)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.TableLayoutPanel14.SetRowSpan(Me.Label126, 10)
        Me.Label126.Size = New System.Drawing.Size(13, 823)
        Me.Label126.TabIndex = 9086
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(6, 563)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(228, 60)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Number of PLHIV who were nutritionally assessed via anthropometric measurement"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(6, 651)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(244, 80)
        Me.Label128.TabIndex = 9106
        Me.Label128.Text = "[Denom]Number of PLHIV that were nutritionally assessed and found to be clinicall" &
    "y undernourished"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(6, 739)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(216, 80)
        Me.Label129.TabIndex = 9124
        Me.Label129.Text = "[Num] Number of clinically undernourished PLHIV that received therapeutic or supp" &
    "lementary food"
        '
        'Total_NAssess
        '
        Me.Total_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NAssess.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NAssess.Location = New System.Drawing.Point(262, 595)
        Me.Total_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_NAssess.Name = "Total_NAssess"
        Me.Total_NAssess.ReadOnly = True
        Me.Total_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.Total_NAssess.TabIndex = 9129
        Me.Total_NAssess.TabStop = False
        Me.Total_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_NAssess
        '
        Me.MLT1_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NAssess.Location = New System.Drawing.Point(327, 595)
        Me.MLT1_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_NAssess.Name = "MLT1_NAssess"
        Me.MLT1_NAssess.ReadOnly = True
        Me.MLT1_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_NAssess.TabIndex = 9081
        Me.MLT1_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NAssess
        '
        Me.M1to4_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NAssess.Location = New System.Drawing.Point(392, 595)
        Me.M1to4_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_NAssess.Name = "M1to4_NAssess"
        Me.M1to4_NAssess.ReadOnly = True
        Me.M1to4_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_NAssess.TabIndex = 9082
        Me.M1to4_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_NAssess
        '
        Me.M5to9_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NAssess.Location = New System.Drawing.Point(457, 595)
        Me.M5to9_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_NAssess.Name = "M5to9_NAssess"
        Me.M5to9_NAssess.ReadOnly = True
        Me.M5to9_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_NAssess.TabIndex = 9083
        Me.M5to9_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_NAssess
        '
        Me.M10to14_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NAssess.Location = New System.Drawing.Point(522, 595)
        Me.M10to14_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_NAssess.Name = "M10to14_NAssess"
        Me.M10to14_NAssess.ReadOnly = True
        Me.M10to14_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_NAssess.TabIndex = 9084
        Me.M10to14_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_NAssess
        '
        Me.M15to19_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NAssess.Location = New System.Drawing.Point(587, 595)
        Me.M15to19_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_NAssess.Name = "M15to19_NAssess"
        Me.M15to19_NAssess.ReadOnly = True
        Me.M15to19_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_NAssess.TabIndex = 9085
        Me.M15to19_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_NAssess
        '
        Me.M20to24_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NAssess.Location = New System.Drawing.Point(652, 595)
        Me.M20to24_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_NAssess.Name = "M20to24_NAssess"
        Me.M20to24_NAssess.ReadOnly = True
        Me.M20to24_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_NAssess.TabIndex = 9086
        Me.M20to24_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_NAssess
        '
        Me.M25to49_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NAssess.Location = New System.Drawing.Point(717, 595)
        Me.M25to49_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_NAssess.Name = "M25to49_NAssess"
        Me.M25to49_NAssess.ReadOnly = True
        Me.M25to49_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_NAssess.TabIndex = 9087
        Me.M25to49_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_NAssess
        '
        Me.M50Plus_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NAssess.Location = New System.Drawing.Point(782, 595)
        Me.M50Plus_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_NAssess.Name = "M50Plus_NAssess"
        Me.M50Plus_NAssess.ReadOnly = True
        Me.M50Plus_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_NAssess.TabIndex = 9088
        Me.M50Plus_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_NAssess
        '
        Me.FLT1_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NAssess.Location = New System.Drawing.Point(862, 595)
        Me.FLT1_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_NAssess.Name = "FLT1_NAssess"
        Me.FLT1_NAssess.ReadOnly = True
        Me.FLT1_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_NAssess.TabIndex = 9089
        Me.FLT1_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_NAssess
        '
        Me.F1to4_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NAssess.Location = New System.Drawing.Point(927, 595)
        Me.F1to4_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_NAssess.Name = "F1to4_NAssess"
        Me.F1to4_NAssess.ReadOnly = True
        Me.F1to4_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_NAssess.TabIndex = 9090
        Me.F1to4_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_NAssess
        '
        Me.F5to9_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NAssess.Location = New System.Drawing.Point(992, 595)
        Me.F5to9_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_NAssess.Name = "F5to9_NAssess"
        Me.F5to9_NAssess.ReadOnly = True
        Me.F5to9_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_NAssess.TabIndex = 9091
        Me.F5to9_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_NAssess
        '
        Me.F10to14_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NAssess.Location = New System.Drawing.Point(1057, 595)
        Me.F10to14_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_NAssess.Name = "F10to14_NAssess"
        Me.F10to14_NAssess.ReadOnly = True
        Me.F10to14_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_NAssess.TabIndex = 9092
        Me.F10to14_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_NAssess
        '
        Me.F15to19_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NAssess.Location = New System.Drawing.Point(1122, 595)
        Me.F15to19_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_NAssess.Name = "F15to19_NAssess"
        Me.F15to19_NAssess.ReadOnly = True
        Me.F15to19_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_NAssess.TabIndex = 9093
        Me.F15to19_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NAssess
        '
        Me.F20to24_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NAssess.Location = New System.Drawing.Point(1187, 595)
        Me.F20to24_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_NAssess.Name = "F20to24_NAssess"
        Me.F20to24_NAssess.ReadOnly = True
        Me.F20to24_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_NAssess.TabIndex = 9094
        Me.F20to24_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NAssess
        '
        Me.F25to49_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NAssess.Location = New System.Drawing.Point(1252, 595)
        Me.F25to49_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_NAssess.Name = "F25to49_NAssess"
        Me.F25to49_NAssess.ReadOnly = True
        Me.F25to49_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_NAssess.TabIndex = 9095
        Me.F25to49_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NAssess
        '
        Me.F50Plus_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NAssess.Location = New System.Drawing.Point(1319, 595)
        Me.F50Plus_NAssess.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_NAssess.Name = "F50Plus_NAssess"
        Me.F50Plus_NAssess.ReadOnly = True
        Me.F50Plus_NAssess.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_NAssess.TabIndex = 9096
        Me.F50Plus_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F20Plus
        '
        Me.Num_F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_F20Plus.Location = New System.Drawing.Point(1115, 94)
        Me.Num_F20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_F20Plus.Name = "Num_F20Plus"
        Me.Num_F20Plus.Size = New System.Drawing.Size(71, 26)
        Me.Num_F20Plus.TabIndex = 9508
        Me.Num_F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(1, 811)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(493, 49)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "2.1 Cumulative number of persons ever started ART at this facility at beginning o" &
    "f the reporting quarter"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1N_210
        '
        Me.MLT1N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_210.Location = New System.Drawing.Point(638, 974)
        Me.MLT1N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_210.Name = "MLT1N_210"
        Me.MLT1N_210.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_210.TabIndex = 7208
        Me.MLT1N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_22
        '
        Me.F1to4N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_22.Location = New System.Drawing.Point(1327, 874)
        Me.F1to4N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_22.Name = "F1to4N_22"
        Me.F1to4N_22.Size = New System.Drawing.Size(59, 23)
        Me.F1to4N_22.TabIndex = 7199
        Me.F1to4N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_21
        '
        Me.PregN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_21.Location = New System.Drawing.Point(1811, 824)
        Me.PregN_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_21.Name = "PregN_21"
        Me.PregN_21.Size = New System.Drawing.Size(57, 23)
        Me.PregN_21.TabIndex = 7188
        Me.PregN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_21
        '
        Me.M5to9N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_21.Location = New System.Drawing.Point(775, 824)
        Me.M5to9N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_21.Name = "M5to9N_21"
        Me.M5to9N_21.Size = New System.Drawing.Size(59, 23)
        Me.M5to9N_21.TabIndex = 7174
        Me.M5to9N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(1, 861)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(493, 49)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "2.2 Persons NEWLY initiated on ART at this facility during the reporting quarter " &
    "(EXCLUDE TI)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalM_210
        '
        Me.TotalM_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_210.Location = New System.Drawing.Point(569, 974)
        Me.TotalM_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_210.Name = "TotalM_210"
        Me.TotalM_210.ReadOnly = True
        Me.TotalM_210.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_210.TabIndex = 6185
        Me.TotalM_210.TabStop = False
        Me.TotalM_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_21
        '
        Me.MLT1N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_21.Location = New System.Drawing.Point(637, 824)
        Me.MLT1N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_21.Name = "MLT1N_21"
        Me.MLT1N_21.Size = New System.Drawing.Size(59, 23)
        Me.MLT1N_21.TabIndex = 7172
        Me.MLT1N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_21
        '
        Me.M1to4N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_21.Location = New System.Drawing.Point(706, 824)
        Me.M1to4N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_21.Name = "M1to4N_21"
        Me.M1to4N_21.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_21.TabIndex = 7173
        Me.M1to4N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_15
        '
        Me.M50Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_15.Location = New System.Drawing.Point(1121, 322)
        Me.M50Plus_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_15.Name = "M50Plus_15"
        Me.M50Plus_15.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_15.TabIndex = 7059
        Me.M50Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_15
        '
        Me.M5to9N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_15.Location = New System.Drawing.Point(776, 322)
        Me.M5to9N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_15.Name = "M5to9N_15"
        Me.M5to9N_15.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_15.TabIndex = 7054
        Me.M5to9N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_210
        '
        Me.Total_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_210.Location = New System.Drawing.Point(500, 974)
        Me.Total_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_210.Name = "Total_210"
        Me.Total_210.ReadOnly = True
        Me.Total_210.Size = New System.Drawing.Size(57, 23)
        Me.Total_210.TabIndex = 6184
        Me.Total_210.TabStop = False
        Me.Total_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_15
        '
        Me.M1to4N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_15.Location = New System.Drawing.Point(707, 322)
        Me.M1to4N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_15.Name = "M1to4N_15"
        Me.M1to4N_15.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_15.TabIndex = 7053
        Me.M1to4N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_21
        '
        Me.TotalF_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_21.Location = New System.Drawing.Point(1190, 824)
        Me.TotalF_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_21.Name = "TotalF_21"
        Me.TotalF_21.ReadOnly = True
        Me.TotalF_21.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_21.TabIndex = 6151
        Me.TotalF_21.TabStop = False
        Me.TotalF_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(1, 1011)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(493, 49)
        Me.Label53.TabIndex = 136
        Me.Label53.Text = "2.11 Cumulative number of persons ever  on ART at this facility at the end of the" &
    " quarter (include TI on ART)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1N_15
        '
        Me.MLT1N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_15.Location = New System.Drawing.Point(638, 322)
        Me.MLT1N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_15.Name = "MLT1N_15"
        Me.MLT1N_15.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_15.TabIndex = 7052
        Me.MLT1N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_21
        '
        Me.TotalM_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_21.Location = New System.Drawing.Point(568, 824)
        Me.TotalM_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_21.Name = "TotalM_21"
        Me.TotalM_21.ReadOnly = True
        Me.TotalM_21.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_21.TabIndex = 6146
        Me.TotalM_21.TabStop = False
        Me.TotalM_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_22
        '
        Me.M5to9N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_22.Location = New System.Drawing.Point(775, 874)
        Me.M5to9N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_22.Name = "M5to9N_22"
        Me.M5to9N_22.Size = New System.Drawing.Size(59, 23)
        Me.M5to9N_22.TabIndex = 7192
        Me.M5to9N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_15
        '
        Me.Total_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_15.Location = New System.Drawing.Point(500, 322)
        Me.Total_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_15.Name = "Total_15"
        Me.Total_15.ReadOnly = True
        Me.Total_15.Size = New System.Drawing.Size(57, 23)
        Me.Total_15.TabIndex = 6053
        Me.Total_15.TabStop = False
        Me.Total_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_14
        '
        Me.PregN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_14.Location = New System.Drawing.Point(1811, 272)
        Me.PregN_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_14.Name = "PregN_14"
        Me.PregN_14.Size = New System.Drawing.Size(57, 23)
        Me.PregN_14.TabIndex = 7051
        Me.PregN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_21
        '
        Me.Total_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_21.Location = New System.Drawing.Point(499, 824)
        Me.Total_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_21.Name = "Total_21"
        Me.Total_21.ReadOnly = True
        Me.Total_21.Size = New System.Drawing.Size(59, 23)
        Me.Total_21.TabIndex = 6145
        Me.Total_21.TabStop = False
        Me.Total_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_14
        '
        Me.F50Plus_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_14.Location = New System.Drawing.Point(1742, 272)
        Me.F50Plus_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_14.Name = "F50Plus_14"
        Me.F50Plus_14.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_14.TabIndex = 7050
        Me.F50Plus_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_14
        '
        Me.F5to9N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_14.Location = New System.Drawing.Point(1397, 272)
        Me.F5to9N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_14.Name = "F5to9N_14"
        Me.F5to9N_14.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_14.TabIndex = 7045
        Me.F5to9N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_14
        '
        Me.FLT1N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_14.Location = New System.Drawing.Point(1259, 272)
        Me.FLT1N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_14.Name = "FLT1N_14"
        Me.FLT1N_14.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_14.TabIndex = 7043
        Me.FLT1N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_22
        '
        Me.MLT1N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_22.Location = New System.Drawing.Point(637, 874)
        Me.MLT1N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_22.Name = "MLT1N_22"
        Me.MLT1N_22.Size = New System.Drawing.Size(59, 23)
        Me.MLT1N_22.TabIndex = 7190
        Me.MLT1N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_14
        '
        Me.TotalF_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_14.Location = New System.Drawing.Point(1190, 272)
        Me.TotalF_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_14.Name = "TotalF_14"
        Me.TotalF_14.ReadOnly = True
        Me.TotalF_14.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_14.TabIndex = 6046
        Me.TotalF_14.TabStop = False
        Me.TotalF_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_14
        '
        Me.M5to9N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_14.Location = New System.Drawing.Point(776, 272)
        Me.M5to9N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_14.Name = "M5to9N_14"
        Me.M5to9N_14.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_14.TabIndex = 7037
        Me.M5to9N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(1, 961)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(493, 49)
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "2.10 Number of persons on ART and already enrolled in the program who tranferred " &
    "in the facility during the reporting quarter"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1N_14
        '
        Me.MLT1N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_14.Location = New System.Drawing.Point(638, 272)
        Me.MLT1N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_14.Name = "MLT1N_14"
        Me.MLT1N_14.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_14.TabIndex = 7035
        Me.MLT1N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(1810, 762)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(57, 30)
        Me.Label47.TabIndex = 133
        Me.Label47.Text = "Pregnant women"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(1741, 762)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 36)
        Me.Label46.TabIndex = 132
        Me.Label46.Text = "50+ years"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(1396, 762)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 36)
        Me.Label45.TabIndex = 131
        Me.Label45.Text = "5-9 years"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BFeedN_22
        '
        Me.BFeedN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_22.BackColor = System.Drawing.SystemColors.Window
        Me.BFeedN_22.Location = New System.Drawing.Point(1881, 874)
        Me.BFeedN_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BFeedN_22.Name = "BFeedN_22"
        Me.BFeedN_22.Size = New System.Drawing.Size(59, 23)
        Me.BFeedN_22.TabIndex = 7207
        Me.BFeedN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(1327, 762)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 36)
        Me.Label44.TabIndex = 130
        Me.Label44.Text = "1-4 years"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalM_22
        '
        Me.TotalM_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_22.Location = New System.Drawing.Point(568, 874)
        Me.TotalM_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_22.Name = "TotalM_22"
        Me.TotalM_22.ReadOnly = True
        Me.TotalM_22.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_22.TabIndex = 6159
        Me.TotalM_22.TabStop = False
        Me.TotalM_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(1258, 762)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 18)
        Me.Label43.TabIndex = 129
        Me.Label43.Text = "<1 year"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(1120, 762)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 36)
        Me.Label41.TabIndex = 127
        Me.Label41.Text = "50+ years"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(775, 762)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 36)
        Me.Label40.TabIndex = 126
        Me.Label40.Text = "5-9 years"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(706, 762)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 36)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "1-4 years"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label36, 11)
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1185, 736)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(761, 25)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Females"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(637, 762)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 18)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "<1 year"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label35, 9)
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(564, 736)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(620, 25)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Males"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(568, 762)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 48)
        Me.Label39.TabIndex = 125
        Me.Label39.Text = "Total"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(495, 736)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label34, 2)
        Me.Label34.Size = New System.Drawing.Size(68, 74)
        Me.Label34.TabIndex = 25
        Me.Label34.Text = "Total"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(1189, 762)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 48)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "Total"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Total_14
        '
        Me.Total_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_14.Location = New System.Drawing.Point(500, 272)
        Me.Total_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_14.Name = "Total_14"
        Me.Total_14.ReadOnly = True
        Me.Total_14.Size = New System.Drawing.Size(57, 23)
        Me.Total_14.TabIndex = 6040
        Me.Total_14.TabStop = False
        Me.Total_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_13
        '
        Me.F50Plus_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F50Plus_13.Location = New System.Drawing.Point(1742, 222)
        Me.F50Plus_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_13.Name = "F50Plus_13"
        Me.F50Plus_13.ReadOnly = True
        Me.F50Plus_13.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_13.TabIndex = 6037
        Me.F50Plus_13.TabStop = False
        Me.F50Plus_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_13
        '
        Me.F5to9N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F5to9N_13.Location = New System.Drawing.Point(1397, 222)
        Me.F5to9N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_13.Name = "F5to9N_13"
        Me.F5to9N_13.ReadOnly = True
        Me.F5to9N_13.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_13.TabIndex = 6036
        Me.F5to9N_13.TabStop = False
        Me.F5to9N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_13
        '
        Me.M5to9N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M5to9N_13.Location = New System.Drawing.Point(776, 222)
        Me.M5to9N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_13.Name = "M5to9N_13"
        Me.M5to9N_13.ReadOnly = True
        Me.M5to9N_13.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_13.TabIndex = 6031
        Me.M5to9N_13.TabStop = False
        Me.M5to9N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_13
        '
        Me.MLT1N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MLT1N_13.Location = New System.Drawing.Point(638, 222)
        Me.MLT1N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_13.Name = "MLT1N_13"
        Me.MLT1N_13.ReadOnly = True
        Me.MLT1N_13.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_13.TabIndex = 6029
        Me.MLT1N_13.TabStop = False
        Me.MLT1N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_13
        '
        Me.TotalM_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_13.Location = New System.Drawing.Point(569, 222)
        Me.TotalM_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_13.Name = "TotalM_13"
        Me.TotalM_13.ReadOnly = True
        Me.TotalM_13.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_13.TabIndex = 6028
        Me.TotalM_13.TabStop = False
        Me.TotalM_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_13
        '
        Me.Total_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_13.Location = New System.Drawing.Point(500, 222)
        Me.Total_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_13.Name = "Total_13"
        Me.Total_13.ReadOnly = True
        Me.Total_13.Size = New System.Drawing.Size(57, 23)
        Me.Total_13.TabIndex = 6027
        Me.Total_13.TabStop = False
        Me.Total_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_12
        '
        Me.PregN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_12.Location = New System.Drawing.Point(1811, 172)
        Me.PregN_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_12.Name = "PregN_12"
        Me.PregN_12.Size = New System.Drawing.Size(57, 23)
        Me.PregN_12.TabIndex = 7034
        Me.PregN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_12
        '
        Me.F50Plus_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_12.Location = New System.Drawing.Point(1742, 172)
        Me.F50Plus_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_12.Name = "F50Plus_12"
        Me.F50Plus_12.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_12.TabIndex = 7033
        Me.F50Plus_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_12
        '
        Me.Total_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_12.Location = New System.Drawing.Point(500, 172)
        Me.Total_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_12.Name = "Total_12"
        Me.Total_12.ReadOnly = True
        Me.Total_12.Size = New System.Drawing.Size(57, 23)
        Me.Total_12.TabIndex = 6014
        Me.Total_12.TabStop = False
        Me.Total_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_11
        '
        Me.F50Plus_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_11.Location = New System.Drawing.Point(1742, 122)
        Me.F50Plus_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_11.Name = "F50Plus_11"
        Me.F50Plus_11.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_11.TabIndex = 7016
        Me.F50Plus_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_11
        '
        Me.F1to4N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_11.Location = New System.Drawing.Point(1328, 122)
        Me.F1to4N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_11.Name = "F1to4N_11"
        Me.F1to4N_11.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_11.TabIndex = 7010
        Me.F1to4N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_11
        '
        Me.FLT1N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_11.Location = New System.Drawing.Point(1259, 122)
        Me.FLT1N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_11.Name = "FLT1N_11"
        Me.FLT1N_11.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_11.TabIndex = 7009
        Me.FLT1N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_12
        '
        Me.M1to4N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_12.Location = New System.Drawing.Point(706, 172)
        Me.M1to4N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_12.Name = "M1to4N_12"
        Me.M1to4N_12.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_12.TabIndex = 7019
        Me.M1to4N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_12
        '
        Me.M50Plus_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_12.Location = New System.Drawing.Point(1120, 172)
        Me.M50Plus_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_12.Name = "M50Plus_12"
        Me.M50Plus_12.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_12.TabIndex = 7025
        Me.M50Plus_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_14
        '
        Me.TotalM_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_14.Location = New System.Drawing.Point(568, 272)
        Me.TotalM_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_14.Name = "TotalM_14"
        Me.TotalM_14.ReadOnly = True
        Me.TotalM_14.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_14.TabIndex = 6041
        Me.TotalM_14.TabStop = False
        Me.TotalM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_13
        '
        Me.M50Plus_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M50Plus_13.Location = New System.Drawing.Point(1120, 222)
        Me.M50Plus_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_13.Name = "M50Plus_13"
        Me.M50Plus_13.ReadOnly = True
        Me.M50Plus_13.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_13.TabIndex = 6032
        Me.M50Plus_13.TabStop = False
        Me.M50Plus_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_14
        '
        Me.M50Plus_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_14.Location = New System.Drawing.Point(1120, 272)
        Me.M50Plus_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_14.Name = "M50Plus_14"
        Me.M50Plus_14.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_14.TabIndex = 7042
        Me.M50Plus_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_14
        '
        Me.M1to4N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_14.Location = New System.Drawing.Point(706, 272)
        Me.M1to4N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_14.Name = "M1to4N_14"
        Me.M1to4N_14.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_14.TabIndex = 7036
        Me.M1to4N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_15
        '
        Me.TotalM_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_15.Location = New System.Drawing.Point(568, 322)
        Me.TotalM_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_15.Name = "TotalM_15"
        Me.TotalM_15.ReadOnly = True
        Me.TotalM_15.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_15.TabIndex = 6054
        Me.TotalM_15.TabStop = False
        Me.TotalM_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label195.Location = New System.Drawing.Point(5, 109)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(485, 49)
        Me.Label195.TabIndex = 2
        Me.Label195.Text = "1.1 Cumulative number of persons ever enrolled in care at this facility at beginni" &
    "ng of the reporting quarter"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalF_12
        '
        Me.TotalF_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_12.Location = New System.Drawing.Point(1189, 172)
        Me.TotalF_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_12.Name = "TotalF_12"
        Me.TotalF_12.ReadOnly = True
        Me.TotalF_12.Size = New System.Drawing.Size(59, 23)
        Me.TotalF_12.TabIndex = 6020
        Me.TotalF_12.TabStop = False
        Me.TotalF_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label196
        '
        Me.Label196.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label196.Location = New System.Drawing.Point(5, 159)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(485, 49)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "1.2 Number of persons NEWLY enrolled in HIV care at this facility during the repor" &
    "ting quarter (EXCLUDE TI)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label55, 22)
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(5, 709)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(1937, 26)
        Me.Label55.TabIndex = 242
        Me.Label55.Text = "ART (Subset of HIV care)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label197.Location = New System.Drawing.Point(5, 209)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(485, 49)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "1.3 Cummulative number of persons ever enrolled in care at this facility at the e" &
    "nd of the reporting quarter"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total_11
        '
        Me.Total_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_11.Location = New System.Drawing.Point(499, 122)
        Me.Total_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_11.Name = "Total_11"
        Me.Total_11.ReadOnly = True
        Me.Total_11.Size = New System.Drawing.Size(59, 23)
        Me.Total_11.TabIndex = 6001
        Me.Total_11.TabStop = False
        Me.Total_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_11
        '
        Me.TotalM_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_11.Location = New System.Drawing.Point(568, 122)
        Me.TotalM_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_11.Name = "TotalM_11"
        Me.TotalM_11.ReadOnly = True
        Me.TotalM_11.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_11.TabIndex = 6002
        Me.TotalM_11.TabStop = False
        Me.TotalM_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_11
        '
        Me.MLT1N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_11.Location = New System.Drawing.Point(637, 122)
        Me.MLT1N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_11.Name = "MLT1N_11"
        Me.MLT1N_11.Size = New System.Drawing.Size(59, 23)
        Me.MLT1N_11.TabIndex = 7001
        Me.MLT1N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_11
        '
        Me.M50Plus_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_11.Location = New System.Drawing.Point(1120, 122)
        Me.M50Plus_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_11.Name = "M50Plus_11"
        Me.M50Plus_11.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_11.TabIndex = 7008
        Me.M50Plus_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_11
        '
        Me.M1to4N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_11.Location = New System.Drawing.Point(706, 122)
        Me.M1to4N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_11.Name = "M1to4N_11"
        Me.M1to4N_11.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_11.TabIndex = 7002
        Me.M1to4N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_11
        '
        Me.M5to9N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_11.Location = New System.Drawing.Point(775, 122)
        Me.M5to9N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_11.Name = "M5to9N_11"
        Me.M5to9N_11.Size = New System.Drawing.Size(59, 23)
        Me.M5to9N_11.TabIndex = 7003
        Me.M5to9N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(495, 27)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label25, 2)
        Me.Label25.Size = New System.Drawing.Size(68, 81)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Total"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label23, 9)
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(568, 27)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
