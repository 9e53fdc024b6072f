Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()

        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(5, 389)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(175, 70)
        Me.Label125.TabIndex = 259
        Me.Label125.Text = "Number of PLHIV newly enrolled in HIV clinical care  who started IPT during the r" &
    "eporting period."
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F50Plus_IPT
        '
        Me.F50Plus_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_IPT.Location = New System.Drawing.Point(993, 413)
        Me.F50Plus_IPT.Name = "F50Plus_IPT"
        Me.F50Plus_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_IPT.TabIndex = 9080
        Me.F50Plus_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_IPT
        '
        Me.F25to49_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_IPT.Location = New System.Drawing.Point(944, 413)
        Me.F25to49_IPT.Name = "F25to49_IPT"
        Me.F25to49_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_IPT.TabIndex = 9079
        Me.F25to49_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_IPT
        '
        Me.F20to24_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_IPT.Location = New System.Drawing.Point(895, 413)
        Me.F20to24_IPT.Name = "F20to24_IPT"
        Me.F20to24_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_IPT.TabIndex = 9078
        Me.F20to24_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_IPT
        '
        Me.F10to14_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_IPT.Location = New System.Drawing.Point(797, 413)
        Me.F10to14_IPT.Name = "F10to14_IPT"
        Me.F10to14_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_IPT.TabIndex = 9076
        Me.F10to14_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_IPT
        '
        Me.F15to19_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_IPT.Location = New System.Drawing.Point(846, 413)
        Me.F15to19_IPT.Name = "F15to19_IPT"
        Me.F15to19_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_IPT.TabIndex = 9077
        Me.F15to19_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_IPT
        '
        Me.F5to9_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_IPT.Location = New System.Drawing.Point(748, 413)
        Me.F5to9_IPT.Name = "F5to9_IPT"
        Me.F5to9_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_IPT.TabIndex = 9075
        Me.F5to9_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_IPT
        '
        Me.F1to4_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_IPT.Location = New System.Drawing.Point(699, 413)
        Me.F1to4_IPT.Name = "F1to4_IPT"
        Me.F1to4_IPT.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_IPT.TabIndex = 9074
        Me.F1to4_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_IPT
        '
        Me.FLT1_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_IPT.Location = New System.Drawing.Point(650, 413)
        Me.FLT1_IPT.Name = "FLT1_IPT"
        Me.FLT1_IPT.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_IPT.TabIndex = 9073
        Me.FLT1_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_IPT
        '
        Me.M50Plus_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_IPT.Location = New System.Drawing.Point(589, 413)
        Me.M50Plus_IPT.Name = "M50Plus_IPT"
        Me.M50Plus_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_IPT.TabIndex = 9072
        Me.M50Plus_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_IPT
        '
        Me.M25to49_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_IPT.Location = New System.Drawing.Point(540, 413)
        Me.M25to49_IPT.Name = "M25to49_IPT"
        Me.M25to49_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_IPT.TabIndex = 9071
        Me.M25to49_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_IPT
        '
        Me.M20to24_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_IPT.Location = New System.Drawing.Point(491, 413)
        Me.M20to24_IPT.Name = "M20to24_IPT"
        Me.M20to24_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_IPT.TabIndex = 9070
        Me.M20to24_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_IPT
        '
        Me.M15to19_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_IPT.Location = New System.Drawing.Point(442, 413)
        Me.M15to19_IPT.Name = "M15to19_IPT"
        Me.M15to19_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_IPT.TabIndex = 9069
        Me.M15to19_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_IPT
        '
        Me.M10to14_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_IPT.Location = New System.Drawing.Point(393, 413)
        Me.M10to14_IPT.Name = "M10to14_IPT"
        Me.M10to14_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_IPT.TabIndex = 9068
        Me.M10to14_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_IPT
        '
        Me.M5to9_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_IPT.Location = New System.Drawing.Point(344, 413)
        Me.M5to9_IPT.Name = "M5to9_IPT"
        Me.M5to9_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_IPT.TabIndex = 9067
        Me.M5to9_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_IPT
        '
        Me.M1to4_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_IPT.Location = New System.Drawing.Point(295, 413)
        Me.M1to4_IPT.Name = "M1to4_IPT"
        Me.M1to4_IPT.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_IPT.TabIndex = 9066
        Me.M1to4_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_IPT
        '
        Me.MLT1_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_IPT.Location = New System.Drawing.Point(246, 413)
        Me.MLT1_IPT.Name = "MLT1_IPT"
        Me.MLT1_IPT.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_IPT.TabIndex = 9065
        Me.MLT1_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_NewCare
        '
        Me.Total_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NewCare.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NewCare.Location = New System.Drawing.Point(197, 125)
        Me.Total_NewCare.Name = "Total_NewCare"
        Me.Total_NewCare.ReadOnly = True
        Me.Total_NewCare.Size = New System.Drawing.Size(41, 22)
        Me.Total_NewCare.TabIndex = 9081
        Me.Total_NewCare.TabStop = False
        Me.Total_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_NewART
        '
        Me.Total_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NewART.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NewART.Location = New System.Drawing.Point(197, 197)
        Me.Total_NewART.Name = "Total_NewART"
        Me.Total_NewART.ReadOnly = True
        Me.Total_NewART.Size = New System.Drawing.Size(41, 22)
        Me.Total_NewART.TabIndex = 9082
        Me.Total_NewART.TabStop = False
        Me.Total_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_RecCare
        '
        Me.Total_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_RecCare.BackColor = System.Drawing.SystemColors.Info
        Me.Total_RecCare.Location = New System.Drawing.Point(197, 269)
        Me.Total_RecCare.Name = "Total_RecCare"
        Me.Total_RecCare.ReadOnly = True
        Me.Total_RecCare.Size = New System.Drawing.Size(41, 22)
        Me.Total_RecCare.TabIndex = 9083
        Me.Total_RecCare.TabStop = False
        Me.Total_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_TBScreen
        '
        Me.Total_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_TBScreen.BackColor = System.Drawing.SystemColors.Info
        Me.Total_TBScreen.Location = New System.Drawing.Point(197, 341)
        Me.Total_TBScreen.Name = "Total_TBScreen"
        Me.Total_TBScreen.ReadOnly = True
        Me.Total_TBScreen.Size = New System.Drawing.Size(41, 22)
        Me.Total_TBScreen.TabIndex = 9084
        Me.Total_TBScreen.TabStop = False
        Me.Total_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_IPT
        '
        Me.Total_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_IPT.BackColor = System.Drawing.SystemColors.Info
        Me.Total_IPT.Location = New System.Drawing.Point(197, 413)
        Me.Total_IPT.Name = "Total_IPT"
        Me.Total_IPT.ReadOnly = True
        Me.Total_IPT.Size = New System.Drawing.Size(41, 22)
        Me.Total_IPT.TabIndex = 9085
        Me.Total_IPT.TabStop = False
        Me.Total_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Location = New System.Drawing.Point(635, 2)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.TableLayoutPanel14.SetRowSpan(Me.Label126, 10)
        Me.Label126.Size = New System.Drawing.Size(10, 673)
        Me.Label126.TabIndex = 9086
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(5, 461)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(181, 70)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Number of PLHIV who were nutritionally assessed via anthropometric measurement"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(5, 533)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(176, 70)
        Me.Label128.TabIndex = 9106
        Me.Label128.Text = "[Denom]Number of PLHIV that were nutritionally assessed and found to be clinicall" &
    "y undernourished"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(5, 605)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(183, 70)
        Me.Label129.TabIndex = 9124
        Me.Label129.Text = "[Num] Number of clinically undernourished PLHIV that received therapeutic or supp" &
    "lementary food"
        '
        'Total_NAssess
        '
        Me.Total_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NAssess.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NAssess.Location = New System.Drawing.Point(197, 485)
        Me.Total_NAssess.Name = "Total_NAssess"
        Me.Total_NAssess.ReadOnly = True
        Me.Total_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.Total_NAssess.TabIndex = 9129
        Me.Total_NAssess.TabStop = False
        Me.Total_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_NAssess
        '
        Me.MLT1_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NAssess.Location = New System.Drawing.Point(246, 485)
        Me.MLT1_NAssess.Name = "MLT1_NAssess"
        Me.MLT1_NAssess.ReadOnly = True
        Me.MLT1_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.MLT1_NAssess.TabIndex = 9081
        Me.MLT1_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NAssess
        '
        Me.M1to4_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NAssess.Location = New System.Drawing.Point(295, 485)
        Me.M1to4_NAssess.Name = "M1to4_NAssess"
        Me.M1to4_NAssess.ReadOnly = True
        Me.M1to4_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M1to4_NAssess.TabIndex = 9082
        Me.M1to4_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_NAssess
        '
        Me.M5to9_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NAssess.Location = New System.Drawing.Point(344, 485)
        Me.M5to9_NAssess.Name = "M5to9_NAssess"
        Me.M5to9_NAssess.ReadOnly = True
        Me.M5to9_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M5to9_NAssess.TabIndex = 9083
        Me.M5to9_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_NAssess
        '
        Me.M10to14_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NAssess.Location = New System.Drawing.Point(393, 485)
        Me.M10to14_NAssess.Name = "M10to14_NAssess"
        Me.M10to14_NAssess.ReadOnly = True
        Me.M10to14_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M10to14_NAssess.TabIndex = 9084
        Me.M10to14_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_NAssess
        '
        Me.M15to19_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NAssess.Location = New System.Drawing.Point(442, 485)
        Me.M15to19_NAssess.Name = "M15to19_NAssess"
        Me.M15to19_NAssess.ReadOnly = True
        Me.M15to19_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M15to19_NAssess.TabIndex = 9085
        Me.M15to19_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_NAssess
        '
        Me.M20to24_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NAssess.Location = New System.Drawing.Point(491, 485)
        Me.M20to24_NAssess.Name = "M20to24_NAssess"
        Me.M20to24_NAssess.ReadOnly = True
        Me.M20to24_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M20to24_NAssess.TabIndex = 9086
        Me.M20to24_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_NAssess
        '
        Me.M25to49_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NAssess.Location = New System.Drawing.Point(540, 485)
        Me.M25to49_NAssess.Name = "M25to49_NAssess"
        Me.M25to49_NAssess.ReadOnly = True
        Me.M25to49_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M25to49_NAssess.TabIndex = 9087
        Me.M25to49_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_NAssess
        '
        Me.M50Plus_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NAssess.Location = New System.Drawing.Point(589, 485)
        Me.M50Plus_NAssess.Name = "M50Plus_NAssess"
        Me.M50Plus_NAssess.ReadOnly = True
        Me.M50Plus_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.M50Plus_NAssess.TabIndex = 9088
        Me.M50Plus_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_NAssess
        '
        Me.FLT1_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NAssess.Location = New System.Drawing.Point(650, 485)
        Me.FLT1_NAssess.Name = "FLT1_NAssess"
        Me.FLT1_NAssess.ReadOnly = True
        Me.FLT1_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.FLT1_NAssess.TabIndex = 9089
        Me.FLT1_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_NAssess
        '
        Me.F1to4_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NAssess.Location = New System.Drawing.Point(699, 485)
        Me.F1to4_NAssess.Name = "F1to4_NAssess"
        Me.F1to4_NAssess.ReadOnly = True
        Me.F1to4_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F1to4_NAssess.TabIndex = 9090
        Me.F1to4_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_NAssess
        '
        Me.F5to9_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NAssess.Location = New System.Drawing.Point(748, 485)
        Me.F5to9_NAssess.Name = "F5to9_NAssess"
        Me.F5to9_NAssess.ReadOnly = True
        Me.F5to9_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F5to9_NAssess.TabIndex = 9091
        Me.F5to9_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_NAssess
        '
        Me.F10to14_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NAssess.Location = New System.Drawing.Point(797, 485)
        Me.F10to14_NAssess.Name = "F10to14_NAssess"
        Me.F10to14_NAssess.ReadOnly = True
        Me.F10to14_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F10to14_NAssess.TabIndex = 9092
        Me.F10to14_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_NAssess
        '
        Me.F15to19_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NAssess.Location = New System.Drawing.Point(846, 485)
        Me.F15to19_NAssess.Name = "F15to19_NAssess"
        Me.F15to19_NAssess.ReadOnly = True
        Me.F15to19_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F15to19_NAssess.TabIndex = 9093
        Me.F15to19_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NAssess
        '
        Me.F20to24_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NAssess.Location = New System.Drawing.Point(895, 485)
        Me.F20to24_NAssess.Name = "F20to24_NAssess"
        Me.F20to24_NAssess.ReadOnly = True
        Me.F20to24_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F20to24_NAssess.TabIndex = 9094
        Me.F20to24_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NAssess
        '
        Me.F25to49_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NAssess.Location = New System.Drawing.Point(944, 485)
        Me.F25to49_NAssess.Name = "F25to49_NAssess"
        Me.F25to49_NAssess.ReadOnly = True
        Me.F25to49_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F25to49_NAssess.TabIndex = 9095
        Me.F25to49_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NAssess
        '
        Me.F50Plus_NAssess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NAssess.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NAssess.Location = New System.Drawing.Point(993, 485)
        Me.F50Plus_NAssess.Name = "F50Plus_NAssess"
        Me.F50Plus_NAssess.ReadOnly = True
        Me.F50Plus_NAssess.Size = New System.Drawing.Size(41, 22)
        Me.F50Plus_NAssess.TabIndex = 9096
        Me.F50Plus_NAssess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = """*.mdb|*.mdb|All Files|*.*"""
        '
        'frmCTC
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1100, 772)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCTC"
        Me.Text = "CTC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.NewCrossSectional.ResumeLayout(False)
        Me.NewCrossSectional.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.CrossSectional.ResumeLayout(False)
        Me.CrossSectional.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Cohort.ResumeLayout(False)
        Me.Cohort.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.SAPR.ResumeLayout(False)
        Me.SAPR.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Retention.ResumeLayout(False)
        Me.Retention.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.Retention1.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.Care.ResumeLayout(False)
        Me.Care.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
