Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCTC_New))
        Me.F1to4_NFood.TabIndex = 9122
        Me.F1to4_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NFood.Location = New System.Drawing.Point(862, 771)
        Me.FLT1_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_NFood.Name = "FLT1_NFood"
        Me.FLT1_NFood.ReadOnly = True
        Me.FLT1_NFood.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_NFood.TabIndex = 9121
        Me.FLT1_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalF_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_210.Location = New System.Drawing.Point(1190, 974)
        Me.TotalF_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_210.Name = "TotalF_210"
        Me.TotalF_210.ReadOnly = True
        Me.TotalF_210.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_210.TabIndex = 6190
        Me.TotalF_210.TabStop = False
        Me.TotalF_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_211.Location = New System.Drawing.Point(776, 1024)
        Me.M5to9N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_211.Name = "M5to9N_211"
        Me.M5to9N_211.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_211.TabIndex = 7228
        Me.M5to9N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_15.Location = New System.Drawing.Point(1397, 322)
        Me.F5to9N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_15.Name = "F5to9N_15"
        Me.F5to9N_15.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_15.TabIndex = 7062
        Me.F5to9N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_14.Location = New System.Drawing.Point(1328, 272)
        Me.F1to4N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_14.Name = "F1to4N_14"
        Me.F1to4N_14.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_14.TabIndex = 7044
        Me.F1to4N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_211.Location = New System.Drawing.Point(707, 1024)
        Me.M1to4N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_211.Name = "M1to4N_211"
        Me.M1to4N_211.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_211.TabIndex = 7227
        Me.M1to4N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_210.Location = New System.Drawing.Point(1121, 974)
        Me.M50Plus_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_210.Name = "M50Plus_210"
        Me.M50Plus_210.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_210.TabIndex = 7215
        Me.M50Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4N_13.Location = New System.Drawing.Point(1328, 222)
        Me.F1to4N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_13.Name = "F1to4N_13"
        Me.F1to4N_13.ReadOnly = True
        Me.F1to4N_13.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_13.TabIndex = 6035
        Me.F1to4N_13.TabStop = False
        Me.F1to4N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_22.Location = New System.Drawing.Point(1258, 874)
        Me.FLT1N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_22.Name = "FLT1N_22"
        Me.FLT1N_22.Size = New System.Drawing.Size(59, 23)
        Me.FLT1N_22.TabIndex = 7198
        Me.FLT1N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_211.Location = New System.Drawing.Point(638, 1024)
        Me.MLT1N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_211.Name = "MLT1N_211"
        Me.MLT1N_211.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_211.TabIndex = 7226
        Me.MLT1N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalF_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_22.Location = New System.Drawing.Point(1189, 874)
        Me.TotalF_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_22.Name = "TotalF_22"
        Me.TotalF_22.ReadOnly = True
        Me.TotalF_22.Size = New System.Drawing.Size(59, 23)
        Me.TotalF_22.TabIndex = 6164
        Me.TotalF_22.TabStop = False
        Me.TotalF_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_210.Location = New System.Drawing.Point(776, 974)
        Me.M5to9N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_210.Name = "M5to9N_210"
        Me.M5to9N_210.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_210.TabIndex = 7210
        Me.M5to9N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_11.Location = New System.Drawing.Point(1397, 122)
        Me.F5to9N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_11.Name = "F5to9N_11"
        Me.F5to9N_11.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_11.TabIndex = 7011
        Me.F5to9N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalM_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_211.Location = New System.Drawing.Point(569, 1024)
        Me.TotalM_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_211.Name = "TotalM_211"
        Me.TotalM_211.ReadOnly = True
        Me.TotalM_211.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_211.TabIndex = 6198
        Me.TotalM_211.TabStop = False
        Me.TotalM_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_15.Location = New System.Drawing.Point(1328, 322)
        Me.F1to4N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_15.Name = "F1to4N_15"
        Me.F1to4N_15.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_15.TabIndex = 7061
        Me.F1to4N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_15.Location = New System.Drawing.Point(1259, 322)
        Me.FLT1N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_15.Name = "FLT1N_15"
        Me.FLT1N_15.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_15.TabIndex = 7060
        Me.FLT1N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_210.Location = New System.Drawing.Point(707, 974)
        Me.M1to4N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_210.Name = "M1to4N_210"
        Me.M1to4N_210.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_210.TabIndex = 7209
        Me.M1to4N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Total_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_211.Location = New System.Drawing.Point(500, 1024)
        Me.Total_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_211.Name = "Total_211"
        Me.Total_211.ReadOnly = True
        Me.Total_211.Size = New System.Drawing.Size(57, 23)
        Me.Total_211.TabIndex = 6197
        Me.Total_211.TabStop = False
        Me.Total_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalF_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_15.Location = New System.Drawing.Point(1190, 322)
        Me.TotalF_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_15.Name = "TotalF_15"
        Me.TotalF_15.ReadOnly = True
        Me.TotalF_15.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_15.TabIndex = 6059
        Me.TotalF_15.TabStop = False
        Me.TotalF_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F10to14_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NFood.Location = New System.Drawing.Point(1057, 771)
        Me.F10to14_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_NFood.Name = "F10to14_NFood"
        Me.F10to14_NFood.ReadOnly = True
        Me.F10to14_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_NFood.TabIndex = 9124
        Me.F10to14_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NFood.Location = New System.Drawing.Point(992, 771)
        Me.F5to9_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_NFood.Name = "F5to9_NFood"
        Me.F5to9_NFood.ReadOnly = True
        Me.F5to9_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_NFood.TabIndex = 9123
        Me.F5to9_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M10to14_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NFood.Location = New System.Drawing.Point(522, 771)
        Me.M10to14_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_NFood.Name = "M10to14_NFood"
        Me.M10to14_NFood.ReadOnly = True
        Me.M10to14_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_NFood.TabIndex = 9116
        Me.M10to14_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_M15to19.Location = New System.Drawing.Point(705, 139)
        Me.Den_M15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_M15to19.Name = "Den_M15to19"
        Me.Den_M15to19.Size = New System.Drawing.Size(71, 26)
        Me.Den_M15to19.TabIndex = 9513
        Me.Den_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_M20Plus.Location = New System.Drawing.Point(787, 139)
        Me.Den_M20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_M20Plus.Name = "Den_M20Plus"
        Me.Den_M20Plus.Size = New System.Drawing.Size(71, 26)
        Me.Den_M20Plus.TabIndex = 9514
        Me.Den_M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_M20Plus.Location = New System.Drawing.Point(787, 94)
        Me.Num_M20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_M20Plus.Name = "Num_M20Plus"
        Me.Num_M20Plus.Size = New System.Drawing.Size(71, 26)
        Me.Num_M20Plus.TabIndex = 9504
        Me.Num_M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_FLT5.Location = New System.Drawing.Point(869, 139)
        Me.Den_FLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_FLT5.Name = "Den_FLT5"
        Me.Den_FLT5.Size = New System.Drawing.Size(71, 26)
        Me.Den_FLT5.TabIndex = 9515
        Me.Den_FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_FLT5.Location = New System.Drawing.Point(869, 94)
        Me.Num_FLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_FLT5.Name = "Num_FLT5"
        Me.Num_FLT5.Size = New System.Drawing.Size(71, 26)
        Me.Num_FLT5.TabIndex = 9505
        Me.Num_FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_F5to14.Location = New System.Drawing.Point(951, 139)
        Me.Den_F5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_F5to14.Name = "Den_F5to14"
        Me.Den_F5to14.Size = New System.Drawing.Size(71, 26)
        Me.Den_F5to14.TabIndex = 9516
        Me.Den_F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_F5to14.Location = New System.Drawing.Point(951, 94)
        Me.Num_F5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_F5to14.Name = "Num_F5to14"
        Me.Num_F5to14.Size = New System.Drawing.Size(71, 26)
        Me.Num_F5to14.TabIndex = 9506
        Me.Num_F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_F15to19.Location = New System.Drawing.Point(1033, 139)
        Me.Den_F15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_F15to19.Name = "Den_F15to19"
        Me.Den_F15to19.Size = New System.Drawing.Size(71, 26)
        Me.Den_F15to19.TabIndex = 9517
        Me.Den_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_F15to19.Location = New System.Drawing.Point(1033, 94)
        Me.Num_F15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_F15to19.Name = "Num_F15to19"
        Me.Num_F15to19.Size = New System.Drawing.Size(71, 26)
        Me.Num_F15to19.TabIndex = 9507
        Me.Num_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_21.Location = New System.Drawing.Point(1120, 824)
        Me.M50Plus_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_21.Name = "M50Plus_21"
        Me.M50Plus_21.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_21.TabIndex = 7179
        Me.M50Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_F20Plus.Location = New System.Drawing.Point(1115, 139)
        Me.Den_F20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_F20Plus.Name = "Den_F20Plus"
        Me.Den_F20Plus.Size = New System.Drawing.Size(71, 26)
        Me.Den_F20Plus.TabIndex = 9518
        Me.Den_F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_Pregnant.Location = New System.Drawing.Point(1197, 139)
        Me.Den_Pregnant.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_Pregnant.Name = "Den_Pregnant"
        Me.Den_Pregnant.Size = New System.Drawing.Size(75, 26)
        Me.Den_Pregnant.TabIndex = 9519
        Me.Den_Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Pregnant.Location = New System.Drawing.Point(1199, 94)
        Me.Num_Pregnant.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_Pregnant.Name = "Num_Pregnant"
        Me.Num_Pregnant.Size = New System.Drawing.Size(71, 26)
        Me.Num_Pregnant.TabIndex = 9509
        Me.Num_Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Den_BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_BreastFeed.Location = New System.Drawing.Point(1287, 139)
        Me.Den_BreastFeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Den_BreastFeed.Name = "Den_BreastFeed"
        Me.Den_BreastFeed.Size = New System.Drawing.Size(75, 26)
        Me.Den_BreastFeed.TabIndex = 9520
        Me.Den_BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_BreastFeed.Location = New System.Drawing.Point(1289, 94)
        Me.Num_BreastFeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_BreastFeed.Name = "Num_BreastFeed"
        Me.Num_BreastFeed.Size = New System.Drawing.Size(71, 26)
        Me.Num_BreastFeed.TabIndex = 9510
        Me.Num_BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(6, 131)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(521, 43)
        Me.Label165.TabIndex = 30
        Me.Label165.Text = resources.GetString("Label165.Text")
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(6, 86)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(482, 40)
        Me.Label166.TabIndex = 29
        Me.Label166.Text = "[Num]: Number of adults and children who are still alive and on treatment at 12 m" & _
    "onths after initiating ART (Subset of [Den])"
        Me.Care.AutoScroll = True
        Me.Care.Controls.Add(Me.TableLayoutPanel14)
        Me.Care.Location = New System.Drawing.Point(4, 28)
        Me.Care.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Care.Name = "Care"
        Me.Care.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Care.Size = New System.Drawing.Size(1405, 1494)
        Me.Care.TabIndex = 2
        Me.Care.Text = "Care"
        Me.Care.UseVisualStyleBackColor = True
        Me.TableLayoutPanel14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel14.AutoScroll = True
        Me.TableLayoutPanel14.AutoSize = True
        Me.TableLayoutPanel14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel14.ColumnCount = 19
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NFood, 18, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NFood, 17, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NFood, 16, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NFood, 15, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NFood, 14, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NFood, 13, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NFood, 12, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NFood, 11, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NFood, 9, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NFood, 8, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NFood, 7, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NFood, 6, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NFood, 5, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NFood, 4, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NFood, 3, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NFood, 2, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NFood, 1, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NManourished, 18, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NManourished, 17, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NManourished, 16, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NManourished, 15, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NManourished, 14, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NManourished, 13, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NManourished, 12, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NManourished, 11, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NManourished, 9, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NManourished, 8, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NManourished, 7, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NManourished, 6, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NManourished, 5, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NManourished, 4, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NManourished, 3, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NManourished, 2, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NManourished, 1, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NewCare, 12, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NewCare, 13, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NewCare, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NewCare, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label57, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label58, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label62, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label96, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NewCare, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NewCare, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label97, 6, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NewCare, 6, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label98, 7, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label101, 8, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label111, 9, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NewCare, 11, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label112, 11, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label113, 12, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label114, 13, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label115, 14, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label116, 15, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label117, 16, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label118, 17, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label119, 18, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label120, 11, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label121, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NewCare, 15, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NewCare, 14, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NewCare, 9, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NewCare, 8, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NewCare, 7, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NewCare, 16, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NewCare, 17, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NewCare, 18, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label122, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label123, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label124, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label_14, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NewART, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NewART, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NewART, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NewART, 7, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NewART, 8, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NewART, 9, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NewART, 11, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NewART, 13, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NewART, 12, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NewART, 14, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NewART, 15, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NewART, 16, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NewART, 17, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NewART, 18, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NewART, 6, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NewART, 5, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_RecCare, 6, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_RecCare, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_RecCare, 3, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_RecCare, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_RecCare, 16, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_RecCare, 15, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_RecCare, 14, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_RecCare, 13, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_RecCare, 12, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_RecCare, 11, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_RecCare, 9, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_RecCare, 8, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_RecCare, 7, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_RecCare, 17, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_RecCare, 5, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_RecCare, 18, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_TBScreen, 18, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_TBScreen, 17, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_TBScreen, 16, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_TBScreen, 15, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_TBScreen, 14, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_TBScreen, 13, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_TBScreen, 12, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_TBScreen, 11, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_TBScreen, 9, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_TBScreen, 8, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_TBScreen, 7, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_TBScreen, 6, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_TBScreen, 5, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_TBScreen, 4, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_TBScreen, 3, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_TBScreen, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label125, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_IPT, 18, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_IPT, 17, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_IPT, 16, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_IPT, 14, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_IPT, 15, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_IPT, 13, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_IPT, 12, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_IPT, 11, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_IPT, 9, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_IPT, 8, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_IPT, 7, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_IPT, 6, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_IPT, 5, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_IPT, 4, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_IPT, 3, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_IPT, 2, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NewCare, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NewART, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_RecCare, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_TBScreen, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_IPT, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label126, 10, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label127, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label128, 0, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label129, 0, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NAssess, 1, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NAssess, 2, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NAssess, 3, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NAssess, 4, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NAssess, 5, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NAssess, 6, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NAssess, 7, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NAssess, 8, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NAssess, 9, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NAssess, 11, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NAssess, 12, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NAssess, 13, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NAssess, 14, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NAssess, 15, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NAssess, 16, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NAssess, 17, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NAssess, 18, 7)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(8, 7)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 10
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(1382, 827)
        Me.TableLayoutPanel14.TabIndex = 13
        Me.M50Plus_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NFood.Location = New System.Drawing.Point(782, 771)
        Me.M50Plus_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_NFood.Name = "M50Plus_NFood"
        Me.M50Plus_NFood.ReadOnly = True
        Me.M50Plus_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_NFood.TabIndex = 9120
        Me.M50Plus_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M25to49_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NFood.Location = New System.Drawing.Point(717, 771)
        Me.M25to49_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_NFood.Name = "M25to49_NFood"
        Me.M25to49_NFood.ReadOnly = True
        Me.M25to49_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_NFood.TabIndex = 9119
        Me.M25to49_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M20to24_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NFood.Location = New System.Drawing.Point(652, 771)
        Me.M20to24_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_NFood.Name = "M20to24_NFood"
        Me.M20to24_NFood.ReadOnly = True
        Me.M20to24_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_NFood.TabIndex = 9118
        Me.M20to24_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M15to19_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NFood.Location = New System.Drawing.Point(587, 771)
        Me.M15to19_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_NFood.Name = "M15to19_NFood"
        Me.M15to19_NFood.ReadOnly = True
        Me.M15to19_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_NFood.TabIndex = 9117
        Me.M15to19_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F10to14_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_TBScreen.Location = New System.Drawing.Point(1057, 419)
        Me.F10to14_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_TBScreen.Name = "F10to14_TBScreen"
        Me.F10to14_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_TBScreen.TabIndex = 9060
        Me.F10to14_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_TBScreen.Location = New System.Drawing.Point(927, 419)
        Me.F1to4_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_TBScreen.Name = "F1to4_TBScreen"
        Me.F1to4_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_TBScreen.TabIndex = 9058
        Me.F1to4_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_TBScreen.Location = New System.Drawing.Point(862, 419)
        Me.FLT1_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_TBScreen.Name = "FLT1_TBScreen"
        Me.FLT1_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_TBScreen.TabIndex = 9057
        Me.FLT1_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_TBScreen.Location = New System.Drawing.Point(782, 419)
        Me.M50Plus_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_TBScreen.Name = "M50Plus_TBScreen"
        Me.M50Plus_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_TBScreen.TabIndex = 9056
        Me.M50Plus_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M25to49_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_TBScreen.Location = New System.Drawing.Point(717, 419)
        Me.M25to49_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_TBScreen.Name = "M25to49_TBScreen"
        Me.M25to49_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_TBScreen.TabIndex = 9055
        Me.M25to49_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M20to24_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_TBScreen.Location = New System.Drawing.Point(652, 419)
        Me.M20to24_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_TBScreen.Name = "M20to24_TBScreen"
        Me.M20to24_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_TBScreen.TabIndex = 9054
        Me.M20to24_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M15to19_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_TBScreen.Location = New System.Drawing.Point(587, 419)
        Me.M15to19_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_TBScreen.Name = "M15to19_TBScreen"
        Me.M15to19_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_TBScreen.TabIndex = 9053
        Me.M15to19_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M10to14_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_TBScreen.Location = New System.Drawing.Point(522, 419)
        Me.M10to14_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_TBScreen.Name = "M10to14_TBScreen"
        Me.M10to14_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_TBScreen.TabIndex = 9052
        Me.M10to14_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_TBScreen.Location = New System.Drawing.Point(457, 419)
        Me.M5to9_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_TBScreen.Name = "M5to9_TBScreen"
        Me.M5to9_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_TBScreen.TabIndex = 9051
        Me.M5to9_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_TBScreen.Location = New System.Drawing.Point(392, 419)
        Me.M1to4_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_TBScreen.Name = "M1to4_TBScreen"
        Me.M1to4_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_TBScreen.TabIndex = 9050
        Me.M1to4_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_TBScreen.Location = New System.Drawing.Point(327, 419)
        Me.MLT1_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_TBScreen.Name = "MLT1_TBScreen"
        Me.MLT1_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_TBScreen.TabIndex = 9049
        Me.MLT1_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(6, 475)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(224, 80)
        Me.Label125.TabIndex = 259
        Me.Label125.Text = "Number of PLHIV newly enrolled in HIV clinical care  who started IPT during the r" & _
    "eporting period."
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.F50Plus_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_IPT.Location = New System.Drawing.Point(1319, 507)
        Me.F50Plus_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_IPT.Name = "F50Plus_IPT"
        Me.F50Plus_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_IPT.TabIndex = 9080
        Me.F50Plus_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F25to49_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_IPT.Location = New System.Drawing.Point(1252, 507)
        Me.F25to49_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_IPT.Name = "F25to49_IPT"
        Me.F25to49_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_IPT.TabIndex = 9079
        Me.F25to49_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F20to24_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_IPT.Location = New System.Drawing.Point(1187, 507)
        Me.F20to24_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_IPT.Name = "F20to24_IPT"
        Me.F20to24_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_IPT.TabIndex = 9078
        Me.F20to24_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F10to14_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_IPT.Location = New System.Drawing.Point(1057, 507)
        Me.F10to14_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_IPT.Name = "F10to14_IPT"
        Me.F10to14_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_IPT.TabIndex = 9076
        Me.F10to14_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F15to19_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_IPT.Location = New System.Drawing.Point(1122, 507)
        Me.F15to19_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_IPT.Name = "F15to19_IPT"
        Me.F15to19_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_IPT.TabIndex = 9077
        Me.F15to19_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_IPT.Location = New System.Drawing.Point(992, 507)
        Me.F5to9_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_IPT.Name = "F5to9_IPT"
        Me.F5to9_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_IPT.TabIndex = 9075
        Me.F5to9_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_IPT.Location = New System.Drawing.Point(927, 507)
        Me.F1to4_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_IPT.Name = "F1to4_IPT"
        Me.F1to4_IPT.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_IPT.TabIndex = 9074
        Me.F1to4_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_IPT.Location = New System.Drawing.Point(862, 507)
        Me.FLT1_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_IPT.Name = "FLT1_IPT"
        Me.FLT1_IPT.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_IPT.TabIndex = 9073
        Me.FLT1_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_IPT.Location = New System.Drawing.Point(782, 507)
        Me.M50Plus_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_IPT.Name = "M50Plus_IPT"
        Me.M50Plus_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_IPT.TabIndex = 9072
        Me.M50Plus_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M25to49_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_IPT.Location = New System.Drawing.Point(717, 507)
        Me.M25to49_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_IPT.Name = "M25to49_IPT"
        Me.M25to49_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_IPT.TabIndex = 9071
        Me.M25to49_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M20to24_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_IPT.Location = New System.Drawing.Point(652, 507)
        Me.M20to24_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_IPT.Name = "M20to24_IPT"
        Me.M20to24_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_IPT.TabIndex = 9070
        Me.M20to24_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M15to19_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_IPT.Location = New System.Drawing.Point(587, 507)
        Me.M15to19_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_IPT.Name = "M15to19_IPT"
        Me.M15to19_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_IPT.TabIndex = 9069
        Me.M15to19_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M10to14_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_IPT.Location = New System.Drawing.Point(522, 507)
        Me.M10to14_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_IPT.Name = "M10to14_IPT"
        Me.M10to14_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_IPT.TabIndex = 9068
        Me.M10to14_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_IPT.Location = New System.Drawing.Point(457, 507)
        Me.M5to9_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_IPT.Name = "M5to9_IPT"
        Me.M5to9_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_IPT.TabIndex = 9067
        Me.M5to9_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_IPT.Location = New System.Drawing.Point(392, 507)
        Me.M1to4_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_IPT.Name = "M1to4_IPT"
        Me.M1to4_IPT.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_IPT.TabIndex = 9066
        Me.M1to4_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1_IPT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_IPT.Location = New System.Drawing.Point(327, 507)
        Me.MLT1_IPT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_IPT.Name = "MLT1_IPT"
        Me.MLT1_IPT.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_IPT.TabIndex = 9065
        Me.MLT1_IPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Total_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NewCare.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NewCare.Location = New System.Drawing.Point(262, 155)
        Me.Total_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_NewCare.Name = "Total_NewCare"
        Me.Total_NewCare.ReadOnly = True
        Me.Total_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.Total_NewCare.TabIndex = 9081
        Me.Total_NewCare.TabStop = False
        Me.Total_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Total_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NewART.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NewART.Location = New System.Drawing.Point(262, 243)
        Me.Total_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_NewART.Name = "Total_NewART"
        Me.Total_NewART.ReadOnly = True
        Me.Total_NewART.Size = New System.Drawing.Size(53, 22)
        Me.Total_NewART.TabIndex = 9082
        Me.Total_NewART.TabStop = False
        Me.Total_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Total_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_RecCare.BackColor = System.Drawing.SystemColors.Info
        Me.Total_RecCare.Location = New System.Drawing.Point(262, 331)
        Me.Total_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_RecCare.Name = "Total_RecCare"
        Me.Total_RecCare.ReadOnly = True
        Me.Total_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.Total_RecCare.TabIndex = 9083
        Me.Total_RecCare.TabStop = False
        Me.Total_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

    End Sub

End Class
