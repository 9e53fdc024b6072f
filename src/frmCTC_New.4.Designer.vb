Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(456, 35)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 86)
        Me.Label62.TabIndex = 126
        Me.Label62.Text = "5-9 years"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F1to4_NewART
        '
        Me.F1to4_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NewART.Location = New System.Drawing.Point(927, 243)
        Me.F1to4_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_NewART.Name = "F1to4_NewART"
        Me.F1to4_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_NewART.TabIndex = 9026
        Me.F1to4_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_16
        '
        Me.F1to4N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_16.Location = New System.Drawing.Point(1327, 372)
        Me.F1to4N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_16.Name = "F1to4N_16"
        Me.F1to4N_16.Size = New System.Drawing.Size(59, 23)
        Me.F1to4N_16.TabIndex = 7078
        Me.F1to4N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_25
        '
        Me.TotalF_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_25.Location = New System.Drawing.Point(1190, 1124)
        Me.TotalF_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_25.Name = "TotalF_25"
        Me.TotalF_25.ReadOnly = True
        Me.TotalF_25.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_25.TabIndex = 6229
        Me.TotalF_25.TabStop = False
        Me.TotalF_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_28
        '
        Me.PregN_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PregN_28.Location = New System.Drawing.Point(1811, 1174)
        Me.PregN_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_28.Name = "PregN_28"
        Me.PregN_28.ReadOnly = True
        Me.PregN_28.Size = New System.Drawing.Size(57, 23)
        Me.PregN_28.TabIndex = 6247
        Me.PregN_28.TabStop = False
        Me.PregN_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_23
        '
        Me.F1to4N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4N_23.Location = New System.Drawing.Point(1328, 924)
        Me.F1to4N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_23.Name = "F1to4N_23"
        Me.F1to4N_23.ReadOnly = True
        Me.F1to4N_23.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_23.TabIndex = 6179
        Me.F1to4N_23.TabStop = False
        Me.F1to4N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_25
        '
        Me.PregN_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_25.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_25.Location = New System.Drawing.Point(1811, 1124)
        Me.PregN_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_25.Name = "PregN_25"
        Me.PregN_25.Size = New System.Drawing.Size(57, 23)
        Me.PregN_25.TabIndex = 7278
        Me.PregN_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_24
        '
        Me.PregN_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_24.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_24.Location = New System.Drawing.Point(1811, 1074)
        Me.PregN_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_24.Name = "PregN_24"
        Me.PregN_24.Size = New System.Drawing.Size(57, 23)
        Me.PregN_24.TabIndex = 7260
        Me.PregN_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_24
        '
        Me.FLT1N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_24.Location = New System.Drawing.Point(1259, 1074)
        Me.FLT1N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_24.Name = "FLT1N_24"
        Me.FLT1N_24.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_24.TabIndex = 7252
        Me.FLT1N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_25
        '
        Me.M50Plus_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_25.Location = New System.Drawing.Point(1121, 1124)
        Me.M50Plus_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_25.Name = "M50Plus_25"
        Me.M50Plus_25.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_25.TabIndex = 7269
        Me.M50Plus_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_16
        '
        Me.F5to9N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_16.Location = New System.Drawing.Point(1396, 372)
        Me.F5to9N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_16.Name = "F5to9N_16"
        Me.F5to9N_16.Size = New System.Drawing.Size(59, 23)
        Me.F5to9N_16.TabIndex = 7079
        Me.F5to9N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_25
        '
        Me.M5to9N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_25.Location = New System.Drawing.Point(776, 1124)
        Me.M5to9N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_25.Name = "M5to9N_25"
        Me.M5to9N_25.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_25.TabIndex = 7264
        Me.M5to9N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_24
        '
        Me.TotalF_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_24.Location = New System.Drawing.Point(1190, 1074)
        Me.TotalF_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_24.Name = "TotalF_24"
        Me.TotalF_24.ReadOnly = True
        Me.TotalF_24.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_24.TabIndex = 6216
        Me.TotalF_24.TabStop = False
        Me.TotalF_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_21
        '
        Me.F5to9N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_21.Location = New System.Drawing.Point(1397, 824)
        Me.F5to9N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_21.Name = "F5to9N_21"
        Me.F5to9N_21.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_21.TabIndex = 7182
        Me.F5to9N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_25
        '
        Me.M1to4N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_25.Location = New System.Drawing.Point(707, 1124)
        Me.M1to4N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_25.Name = "M1to4N_25"
        Me.M1to4N_25.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_25.TabIndex = 7263
        Me.M1to4N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_16
        '
        Me.F50Plus_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_16.Location = New System.Drawing.Point(1741, 372)
        Me.F50Plus_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_16.Name = "F50Plus_16"
        Me.F50Plus_16.Size = New System.Drawing.Size(59, 23)
        Me.F50Plus_16.TabIndex = 7084
        Me.F50Plus_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_24
        '
        Me.M50Plus_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_24.Location = New System.Drawing.Point(1120, 1074)
        Me.M50Plus_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_24.Name = "M50Plus_24"
        Me.M50Plus_24.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_24.TabIndex = 7251
        Me.M50Plus_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_25
        '
        Me.MLT1N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_25.Location = New System.Drawing.Point(638, 1124)
        Me.MLT1N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_25.Name = "MLT1N_25"
        Me.MLT1N_25.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_25.TabIndex = 7262
        Me.MLT1N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_19
        '
        Me.PregN_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_19.Location = New System.Drawing.Point(1811, 572)
        Me.PregN_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_19.Name = "PregN_19"
        Me.PregN_19.Size = New System.Drawing.Size(57, 23)
        Me.PregN_19.TabIndex = 7153
        Me.PregN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_24
        '
        Me.M5to9N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_24.Location = New System.Drawing.Point(776, 1074)
        Me.M5to9N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_24.Name = "M5to9N_24"
        Me.M5to9N_24.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_24.TabIndex = 7246
        Me.M5to9N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_19
        '
        Me.F50Plus_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_19.Location = New System.Drawing.Point(1742, 572)
        Me.F50Plus_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_19.Name = "F50Plus_19"
        Me.F50Plus_19.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_19.TabIndex = 7152
        Me.F50Plus_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_19
        '
        Me.F5to9N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_19.Location = New System.Drawing.Point(1397, 572)
        Me.F5to9N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_19.Name = "F5to9N_19"
        Me.F5to9N_19.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_19.TabIndex = 7147
        Me.F5to9N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_25
        '
        Me.Total_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_25.Location = New System.Drawing.Point(500, 1124)
        Me.Total_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_25.Name = "Total_25"
        Me.Total_25.ReadOnly = True
        Me.Total_25.Size = New System.Drawing.Size(57, 23)
        Me.Total_25.TabIndex = 6223
        Me.Total_25.TabStop = False
        Me.Total_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_19
        '
        Me.F1to4N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_19.Location = New System.Drawing.Point(1328, 572)
        Me.F1to4N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_19.Name = "F1to4N_19"
        Me.F1to4N_19.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_19.TabIndex = 7146
        Me.F1to4N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_24
        '
        Me.M1to4N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_24.Location = New System.Drawing.Point(706, 1074)
        Me.M1to4N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_24.Name = "M1to4N_24"
        Me.M1to4N_24.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_24.TabIndex = 7245
        Me.M1to4N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_19
        '
        Me.FLT1N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_19.Location = New System.Drawing.Point(1259, 572)
        Me.FLT1N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_19.Name = "FLT1N_19"
        Me.FLT1N_19.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_19.TabIndex = 7145
        Me.FLT1N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_24
        '
        Me.MLT1N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_24.Location = New System.Drawing.Point(638, 1074)
        Me.MLT1N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_24.Name = "MLT1N_24"
        Me.MLT1N_24.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_24.TabIndex = 7244
        Me.MLT1N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_19
        '
        Me.M50Plus_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_19.Location = New System.Drawing.Point(1121, 572)
        Me.M50Plus_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_19.Name = "M50Plus_19"
        Me.M50Plus_19.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_19.TabIndex = 7144
        Me.M50Plus_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_24
        '
        Me.TotalM_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_24.Location = New System.Drawing.Point(568, 1074)
        Me.TotalM_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_24.Name = "TotalM_24"
        Me.TotalM_24.ReadOnly = True
        Me.TotalM_24.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_24.TabIndex = 6211
        Me.TotalM_24.TabStop = False
        Me.TotalM_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_19
        '
        Me.M5to9N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_19.Location = New System.Drawing.Point(776, 572)
        Me.M5to9N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_19.Name = "M5to9N_19"
        Me.M5to9N_19.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_19.TabIndex = 7139
        Me.M5to9N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_25
        '
        Me.TotalM_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_25.Location = New System.Drawing.Point(568, 1124)
        Me.TotalM_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_25.Name = "TotalM_25"
        Me.TotalM_25.ReadOnly = True
        Me.TotalM_25.Size = New System.Drawing.Size(59, 23)
        Me.TotalM_25.TabIndex = 6224
        Me.TotalM_25.TabStop = False
        Me.TotalM_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_19
        '
        Me.M1to4N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_19.Location = New System.Drawing.Point(707, 572)
        Me.M1to4N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_19.Name = "M1to4N_19"
        Me.M1to4N_19.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_19.TabIndex = 7138
        Me.M1to4N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_19
        '
        Me.MLT1N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_19.Location = New System.Drawing.Point(638, 572)
        Me.MLT1N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_19.Name = "MLT1N_19"
        Me.MLT1N_19.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_19.TabIndex = 7137
        Me.MLT1N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_19
        '
        Me.TotalM_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_19.Location = New System.Drawing.Point(569, 572)
        Me.TotalM_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_19.Name = "TotalM_19"
        Me.TotalM_19.ReadOnly = True
        Me.TotalM_19.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_19.TabIndex = 6119
        Me.TotalM_19.TabStop = False
        Me.TotalM_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_24
        '
        Me.Total_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_24.Location = New System.Drawing.Point(500, 1074)
        Me.Total_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_24.Name = "Total_24"
        Me.Total_24.ReadOnly = True
        Me.Total_24.Size = New System.Drawing.Size(57, 23)
        Me.Total_24.TabIndex = 6210
        Me.Total_24.TabStop = False
        Me.Total_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_19
        '
        Me.Total_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_19.Location = New System.Drawing.Point(500, 572)
        Me.Total_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_19.Name = "Total_19"
        Me.Total_19.ReadOnly = True
        Me.Total_19.Size = New System.Drawing.Size(57, 23)
        Me.Total_19.TabIndex = 6118
        Me.Total_19.TabStop = False
        Me.Total_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_23
        '
        Me.F50Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F50Plus_23.Location = New System.Drawing.Point(1742, 924)
        Me.F50Plus_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_23.Name = "F50Plus_23"
        Me.F50Plus_23.ReadOnly = True
        Me.F50Plus_23.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_23.TabIndex = 6181
        Me.F50Plus_23.TabStop = False
        Me.F50Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_18
        '
        Me.PregN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_18.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_18.Location = New System.Drawing.Point(1811, 522)
        Me.PregN_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_18.Name = "PregN_18"
        Me.PregN_18.Size = New System.Drawing.Size(57, 23)
        Me.PregN_18.TabIndex = 7136
        Me.PregN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_23
        '
        Me.F5to9N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F5to9N_23.Location = New System.Drawing.Point(1397, 924)
        Me.F5to9N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_23.Name = "F5to9N_23"
        Me.F5to9N_23.ReadOnly = True
        Me.F5to9N_23.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_23.TabIndex = 6180
        Me.F5to9N_23.TabStop = False
        Me.F5to9N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_18
        '
        Me.F50Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_18.Location = New System.Drawing.Point(1742, 522)
        Me.F50Plus_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_18.Name = "F50Plus_18"
        Me.F50Plus_18.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_18.TabIndex = 7135
        Me.F50Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_18
        '
        Me.F1to4N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_18.Location = New System.Drawing.Point(1328, 522)
        Me.F1to4N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_18.Name = "F1to4N_18"
        Me.F1to4N_18.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_18.TabIndex = 7129
        Me.F1to4N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NFood
        '
        Me.M1to4_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NFood.Location = New System.Drawing.Point(392, 771)
        Me.M1to4_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_NFood.Name = "M1to4_NFood"
        Me.M1to4_NFood.ReadOnly = True
        Me.M1to4_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_NFood.TabIndex = 9114
        Me.M1to4_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(1, 1061)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(493, 49)
        Me.Label48.TabIndex = 109
        Me.Label48.Text = "2.4 Number of persons who are on 1st line regimen during the reporting period (su" &
    "bset of total)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(1, 1161)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(493, 49)
        Me.Label52.TabIndex = 137
        Me.Label52.Text = "2.8 Current number of persons on ART at the end of the quarter  (total of 1st line" &
    ", 2nd line, other and unrecorded regimen)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F5to9N_18
        '
        Me.F5to9N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_18.Location = New System.Drawing.Point(1397, 522)
        Me.F5to9N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_18.Name = "F5to9N_18"
        Me.F5to9N_18.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_18.TabIndex = 7130
        Me.F5to9N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_NewART
        '
        Me.F15to19_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NewART.Location = New System.Drawing.Point(1122, 243)
        Me.F15to19_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_NewART.Name = "F15to19_NewART"
        Me.F15to19_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_NewART.TabIndex = 9029
        Me.F15to19_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NewART
        '
        Me.F20to24_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NewART.Location = New System.Drawing.Point(1187, 243)
        Me.F20to24_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_NewART.Name = "F20to24_NewART"
        Me.F20to24_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_NewART.TabIndex = 9030
        Me.F20to24_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NewART
        '
        Me.F25to49_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NewART.Location = New System.Drawing.Point(1252, 243)
        Me.F25to49_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_NewART.Name = "F25to49_NewART"
        Me.F25to49_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_NewART.TabIndex = 9031
        Me.F25to49_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NewART
        '
        Me.F50Plus_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NewART.Location = New System.Drawing.Point(1319, 243)
        Me.F50Plus_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_NewART.Name = "F50Plus_NewART"
        Me.F50Plus_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_NewART.TabIndex = 9032
        Me.F50Plus_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_NewART
        '
        Me.M15to19_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NewART.Location = New System.Drawing.Point(587, 243)
        Me.M15to19_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_NewART.Name = "M15to19_NewART"
        Me.M15to19_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_NewART.TabIndex = 9021
        Me.M15to19_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_NewART
        '
        Me.M10to14_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NewART.Location = New System.Drawing.Point(522, 243)
        Me.M10to14_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_NewART.Name = "M10to14_NewART"
        Me.M10to14_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_NewART.TabIndex = 9020
        Me.M10to14_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_RecCare
        '
        Me.M15to19_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_RecCare.Location = New System.Drawing.Point(587, 331)
        Me.M15to19_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_RecCare.Name = "M15to19_RecCare"
        Me.M15to19_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_RecCare.TabIndex = 9037
        Me.M15to19_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_RecCare
        '
        Me.MLT1_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_RecCare.Location = New System.Drawing.Point(327, 331)
        Me.MLT1_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_RecCare.Name = "MLT1_RecCare"
        Me.MLT1_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_RecCare.TabIndex = 9033
        Me.MLT1_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(1, 1111)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(493, 49)
        Me.Label49.TabIndex = 134
        Me.Label49.Text = "2.5 Number of persons who are on 2nd line regimen during the reporting period (su" &
    "bset of total)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'M5to9N_23
        '
        Me.M5to9N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M5to9N_23.Location = New System.Drawing.Point(776, 924)
        Me.M5to9N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_23.Name = "M5to9N_23"
        Me.M5to9N_23.ReadOnly = True
        Me.M5to9N_23.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_23.TabIndex = 6175
        Me.M5to9N_23.TabStop = False
        Me.M5to9N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_RecCare
        '
        Me.M1to4_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_RecCare.Location = New System.Drawing.Point(392, 331)
        Me.M1to4_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_RecCare.Name = "M1to4_RecCare"
        Me.M1to4_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_RecCare.TabIndex = 9034
        Me.M1to4_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_RecCare
        '
        Me.M5to9_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_RecCare.Location = New System.Drawing.Point(457, 331)
        Me.M5to9_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_RecCare.Name = "M5to9_RecCare"
        Me.M5to9_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_RecCare.TabIndex = 9035
        Me.M5to9_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_RecCare
        '
        Me.F20to24_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_RecCare.Location = New System.Drawing.Point(1187, 331)
        Me.F20to24_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_RecCare.Name = "F20to24_RecCare"
        Me.F20to24_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_RecCare.TabIndex = 9046
        Me.F20to24_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_RecCare
        '
        Me.F15to19_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_RecCare.Location = New System.Drawing.Point(1122, 331)
        Me.F15to19_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_RecCare.Name = "F15to19_RecCare"
        Me.F15to19_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_RecCare.TabIndex = 9045
        Me.F15to19_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_RecCare
        '
        Me.F10to14_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_RecCare.Location = New System.Drawing.Point(1057, 331)
        Me.F10to14_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_RecCare.Name = "F10to14_RecCare"
        Me.F10to14_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_RecCare.TabIndex = 9044
        Me.F10to14_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_RecCare
        '
        Me.F5to9_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_RecCare.Location = New System.Drawing.Point(992, 331)
        Me.F5to9_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_RecCare.Name = "F5to9_RecCare"
        Me.F5to9_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_RecCare.TabIndex = 9043
        Me.F5to9_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_RecCare
        '
        Me.F1to4_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_RecCare.Location = New System.Drawing.Point(927, 331)
        Me.F1to4_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_RecCare.Name = "F1to4_RecCare"
        Me.F1to4_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_RecCare.TabIndex = 9042
        Me.F1to4_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_RecCare
        '
        Me.FLT1_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_RecCare.Location = New System.Drawing.Point(862, 331)
        Me.FLT1_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_RecCare.Name = "FLT1_RecCare"
        Me.FLT1_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_RecCare.TabIndex = 9041
        Me.FLT1_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_RecCare
        '
        Me.M50Plus_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_RecCare.Location = New System.Drawing.Point(782, 331)
        Me.M50Plus_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_RecCare.Name = "M50Plus_RecCare"
        Me.M50Plus_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_RecCare.TabIndex = 9040
        Me.M50Plus_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_RecCare
        '
        Me.M25to49_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_RecCare.Location = New System.Drawing.Point(717, 331)
        Me.M25to49_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_RecCare.Name = "M25to49_RecCare"
        Me.M25to49_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_RecCare.TabIndex = 9039
        Me.M25to49_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_RecCare
        '
        Me.M20to24_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_RecCare.Location = New System.Drawing.Point(652, 331)
        Me.M20to24_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_RecCare.Name = "M20to24_RecCare"
        Me.M20to24_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_RecCare.TabIndex = 9038
        Me.M20to24_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_RecCare
        '
        Me.F25to49_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_RecCare.Location = New System.Drawing.Point(1252, 331)
        Me.F25to49_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_RecCare.Name = "F25to49_RecCare"
        Me.F25to49_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_RecCare.TabIndex = 9047
        Me.F25to49_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_RecCare
        '
        Me.M10to14_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_RecCare.Location = New System.Drawing.Point(522, 331)
        Me.M10to14_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_RecCare.Name = "M10to14_RecCare"
        Me.M10to14_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_RecCare.TabIndex = 9036
        Me.M10to14_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_RecCare
        '
        Me.F50Plus_RecCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_RecCare.Location = New System.Drawing.Point(1319, 331)
        Me.F50Plus_RecCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_RecCare.Name = "F50Plus_RecCare"
        Me.F50Plus_RecCare.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_RecCare.TabIndex = 9048
        Me.F50Plus_RecCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_TBScreen
        '
        Me.F50Plus_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_TBScreen.Location = New System.Drawing.Point(1319, 419)
        Me.F50Plus_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_TBScreen.Name = "F50Plus_TBScreen"
        Me.F50Plus_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_TBScreen.TabIndex = 9064
        Me.F50Plus_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_TBScreen
        '
        Me.F25to49_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_TBScreen.Location = New System.Drawing.Point(1252, 419)
        Me.F25to49_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_TBScreen.Name = "F25to49_TBScreen"
        Me.F25to49_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_TBScreen.TabIndex = 9063
        Me.F25to49_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_TBScreen
        '
        Me.F20to24_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_TBScreen.Location = New System.Drawing.Point(1187, 419)
        Me.F20to24_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_TBScreen.Name = "F20to24_TBScreen"
        Me.F20to24_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_TBScreen.TabIndex = 9062
        Me.F20to24_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_TBScreen
        '
        Me.F15to19_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_TBScreen.Location = New System.Drawing.Point(1122, 419)
        Me.F15to19_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_TBScreen.Name = "F15to19_TBScreen"
        Me.F15to19_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_TBScreen.TabIndex = 9061
        Me.F15to19_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_TBScreen
        '
        Me.F5to9_TBScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_TBScreen.Location = New System.Drawing.Point(992, 419)
        Me.F5to9_TBScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_TBScreen.Name = "F5to9_TBScreen"
        Me.F5to9_TBScreen.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_TBScreen.TabIndex = 9059
        Me.F5to9_TBScreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_23
        '
        Me.M50Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M50Plus_23.Location = New System.Drawing.Point(1120, 924)
        Me.M50Plus_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_23.Name = "M50Plus_23"
        Me.M50Plus_23.ReadOnly = True
        Me.M50Plus_23.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_23.TabIndex = 6176
        Me.M50Plus_23.TabStop = False
        Me.M50Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_18
        '
        Me.FLT1N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_18.Location = New System.Drawing.Point(1259, 522)
        Me.FLT1N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_18.Name = "FLT1N_18"
        Me.FLT1N_18.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_18.TabIndex = 7128
        Me.FLT1N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_23
        '
        Me.MLT1N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MLT1N_23.Location = New System.Drawing.Point(638, 924)
        Me.MLT1N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_23.Name = "MLT1N_23"
        Me.MLT1N_23.ReadOnly = True
        Me.MLT1N_23.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_23.TabIndex = 6173
        Me.MLT1N_23.TabStop = False
        Me.MLT1N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_23
        '
        Me.FLT1N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FLT1N_23.Location = New System.Drawing.Point(1258, 924)
        Me.FLT1N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_23.Name = "FLT1N_23"
        Me.FLT1N_23.ReadOnly = True
        Me.FLT1N_23.Size = New System.Drawing.Size(59, 23)
        Me.FLT1N_23.TabIndex = 6178
        Me.FLT1N_23.TabStop = False
        Me.FLT1N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_23
        '
        Me.TotalF_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_23.Location = New System.Drawing.Point(1189, 924)
        Me.TotalF_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_23.Name = "TotalF_23"
        Me.TotalF_23.ReadOnly = True
        Me.TotalF_23.Size = New System.Drawing.Size(59, 23)
        Me.TotalF_23.TabIndex = 6177
        Me.TotalF_23.TabStop = False
        Me.TotalF_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_18
        '
        Me.TotalF_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_18.Location = New System.Drawing.Point(1190, 522)
        Me.TotalF_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_18.Name = "TotalF_18"
        Me.TotalF_18.ReadOnly = True
        Me.TotalF_18.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_18.TabIndex = 6111
        Me.TotalF_18.TabStop = False
        Me.TotalF_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_23
        '
        Me.TotalM_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_23.Location = New System.Drawing.Point(569, 924)
        Me.TotalM_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_23.Name = "TotalM_23"
        Me.TotalM_23.ReadOnly = True
        Me.TotalM_23.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_23.TabIndex = 6172
        Me.TotalM_23.TabStop = False
        Me.TotalM_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_18
        '
        Me.M50Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_18.Location = New System.Drawing.Point(1121, 522)
        Me.M50Plus_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_18.Name = "M50Plus_18"
        Me.M50Plus_18.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_18.TabIndex = 7127
        Me.M50Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_23
        '
        Me.Total_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_23.Location = New System.Drawing.Point(500, 924)
        Me.Total_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_23.Name = "Total_23"
        Me.Total_23.ReadOnly = True
        Me.Total_23.Size = New System.Drawing.Size(57, 23)
        Me.Total_23.TabIndex = 6171
        Me.Total_23.TabStop = False
        Me.Total_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_18
        '
        Me.M5to9N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_18.Location = New System.Drawing.Point(776, 522)
        Me.M5to9N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_18.Name = "M5to9N_18"
        Me.M5to9N_18.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_18.TabIndex = 7122
        Me.M5to9N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_22
        '
        Me.PregN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_22.Location = New System.Drawing.Point(1811, 874)
        Me.PregN_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_22.Name = "PregN_22"
        Me.PregN_22.Size = New System.Drawing.Size(57, 23)
        Me.PregN_22.TabIndex = 7206
        Me.PregN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_18
        '
        Me.M1to4N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_18.Location = New System.Drawing.Point(707, 522)
        Me.M1to4N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_18.Name = "M1to4N_18"
        Me.M1to4N_18.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_18.TabIndex = 7121
        Me.M1to4N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_22
        '
        Me.F50Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_22.Location = New System.Drawing.Point(1742, 874)
        Me.F50Plus_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_22.Name = "F50Plus_22"
        Me.F50Plus_22.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_22.TabIndex = 7205
        Me.F50Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_23
        '
        Me.PregN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PregN_23.Location = New System.Drawing.Point(1811, 924)
        Me.PregN_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_23.Name = "PregN_23"
        Me.PregN_23.ReadOnly = True
        Me.PregN_23.Size = New System.Drawing.Size(57, 23)
        Me.PregN_23.TabIndex = 6182
        Me.PregN_23.TabStop = False
        Me.PregN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_211
        '
        Me.PregN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_211.Location = New System.Drawing.Point(1811, 1024)
        Me.PregN_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_211.Name = "PregN_211"
        Me.PregN_211.Size = New System.Drawing.Size(57, 23)
        Me.PregN_211.TabIndex = 7242
        Me.PregN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_18
        '
        Me.MLT1N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_18.Location = New System.Drawing.Point(638, 522)
        Me.MLT1N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_18.Name = "MLT1N_18"
        Me.MLT1N_18.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_18.TabIndex = 7120
        Me.MLT1N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_21
        '
        Me.F50Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_21.Location = New System.Drawing.Point(1742, 824)
        Me.F50Plus_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_21.Name = "F50Plus_21"
        Me.F50Plus_21.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_21.TabIndex = 7187
        Me.F50Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_211
        '
        Me.F50Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_211.Location = New System.Drawing.Point(1742, 1024)
        Me.F50Plus_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_211.Name = "F50Plus_211"
        Me.F50Plus_211.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_211.TabIndex = 7241
        Me.F50Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(1, 911)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(493, 49)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "2.3 Cummulative number of persons ever started on ART at this facility at the end" &
    " of the reporting quarter"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PregN_210
        '
        Me.PregN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_210.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_210.Location = New System.Drawing.Point(1811, 974)
        Me.PregN_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_210.Name = "PregN_210"
        Me.PregN_210.Size = New System.Drawing.Size(57, 23)
        Me.PregN_210.TabIndex = 7224
        Me.PregN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_210
        '
        Me.F50Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_210.Location = New System.Drawing.Point(1742, 974)
        Me.F50Plus_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_210.Name = "F50Plus_210"
        Me.F50Plus_210.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_210.TabIndex = 7223
        Me.F50Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_23
        '
        Me.M1to4N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M1to4N_23.Location = New System.Drawing.Point(707, 924)
        Me.M1to4N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_23.Name = "M1to4N_23"
        Me.M1to4N_23.ReadOnly = True
        Me.M1to4N_23.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_23.TabIndex = 6174
        Me.M1to4N_23.TabStop = False
        Me.M1to4N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_211
        '
        Me.F5to9N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_211.Location = New System.Drawing.Point(1397, 1024)
        Me.F5to9N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_211.Name = "F5to9N_211"
        Me.F5to9N_211.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_211.TabIndex = 7236
        Me.F5to9N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_18
        '
        Me.TotalM_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_18.Location = New System.Drawing.Point(569, 522)
        Me.TotalM_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_18.Name = "TotalM_18"
        Me.TotalM_18.ReadOnly = True
        Me.TotalM_18.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_18.TabIndex = 6106
        Me.TotalM_18.TabStop = False
        Me.TotalM_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_18
        '
        Me.Total_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_18.Location = New System.Drawing.Point(500, 522)
        Me.Total_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_18.Name = "Total_18"
        Me.Total_18.ReadOnly = True
        Me.Total_18.Size = New System.Drawing.Size(57, 23)
        Me.Total_18.TabIndex = 6105
        Me.Total_18.TabStop = False
        Me.Total_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_210
        '
        Me.F5to9N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_210.Location = New System.Drawing.Point(1397, 974)
        Me.F5to9N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_210.Name = "F5to9N_210"
        Me.F5to9N_210.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_210.TabIndex = 7218
        Me.F5to9N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_211
        '
        Me.F1to4N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_211.Location = New System.Drawing.Point(1328, 1024)
        Me.F1to4N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_211.Name = "F1to4N_211"
        Me.F1to4N_211.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_211.TabIndex = 7235
        Me.F1to4N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_22
        '
        Me.Total_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_22.Location = New System.Drawing.Point(500, 874)
        Me.Total_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_22.Name = "Total_22"
        Me.Total_22.ReadOnly = True
        Me.Total_22.Size = New System.Drawing.Size(57, 23)
        Me.Total_22.TabIndex = 6158
        Me.Total_22.TabStop = False
        Me.Total_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_21
        '
        Me.F1to4N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_21.Location = New System.Drawing.Point(1328, 824)
        Me.F1to4N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_21.Name = "F1to4N_21"
        Me.F1to4N_21.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_21.TabIndex = 7181
        Me.F1to4N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_211
        '
        Me.FLT1N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_211.Location = New System.Drawing.Point(1259, 1024)
        Me.FLT1N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_211.Name = "FLT1N_211"
        Me.FLT1N_211.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_211.TabIndex = 7234
        Me.FLT1N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_210
        '
        Me.F1to4N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_210.Location = New System.Drawing.Point(1328, 974)
        Me.F1to4N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_210.Name = "F1to4N_210"
        Me.F1to4N_210.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_210.TabIndex = 7217
        Me.F1to4N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_15
        '
        Me.PregN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_15.Location = New System.Drawing.Point(1811, 322)
        Me.PregN_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_15.Name = "PregN_15"
        Me.PregN_15.Size = New System.Drawing.Size(57, 23)
        Me.PregN_15.TabIndex = 7068
        Me.PregN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_21
        '
        Me.FLT1N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_21.Location = New System.Drawing.Point(1259, 824)
        Me.FLT1N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_21.Name = "FLT1N_21"
        Me.FLT1N_21.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_21.TabIndex = 7180
        Me.FLT1N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_211
        '
        Me.TotalF_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_211.Location = New System.Drawing.Point(1190, 1024)
        Me.TotalF_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_211.Name = "TotalF_211"
        Me.TotalF_211.ReadOnly = True
        Me.TotalF_211.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_211.TabIndex = 6203
        Me.TotalF_211.TabStop = False
        Me.TotalF_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_15
        '
        Me.F50Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_15.Location = New System.Drawing.Point(1742, 322)
        Me.F50Plus_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_15.Name = "F50Plus_15"
        Me.F50Plus_15.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_15.TabIndex = 7067
        Me.F50Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_210
        '
        Me.FLT1N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_210.Location = New System.Drawing.Point(1259, 974)
        Me.FLT1N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_210.Name = "FLT1N_210"
        Me.FLT1N_210.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_210.TabIndex = 7216
        Me.FLT1N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_22
        '
        Me.M50Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_22.Location = New System.Drawing.Point(1120, 874)
        Me.M50Plus_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_22.Name = "M50Plus_22"
        Me.M50Plus_22.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_22.TabIndex = 7197
        Me.M50Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_211
        '
        Me.M50Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_211.Location = New System.Drawing.Point(1121, 1024)
        Me.M50Plus_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_211.Name = "M50Plus_211"
        Me.M50Plus_211.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_211.TabIndex = 7233
        Me.M50Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_22
        '
        Me.M1to4N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_22.Location = New System.Drawing.Point(706, 874)
        Me.M1to4N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_22.Name = "M1to4N_22"
        Me.M1to4N_22.Size = New System.Drawing.Size(59, 23)
        Me.M1to4N_22.TabIndex = 7191
        Me.M1to4N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_22
        '
        Me.F5to9N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_22.Location = New System.Drawing.Point(1396, 874)
        Me.F5to9N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_22.Name = "F5to9N_22"
        Me.F5to9N_22.Size = New System.Drawing.Size(59, 23)
        Me.F5to9N_22.TabIndex = 7200
        Me.F5to9N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NFood
        '
        Me.F50Plus_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NFood.Location = New System.Drawing.Point(1319, 771)
        Me.F50Plus_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_NFood.Name = "F50Plus_NFood"
        Me.F50Plus_NFood.ReadOnly = True
        Me.F50Plus_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_NFood.TabIndex = 9128
        Me.F50Plus_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NFood
        '
        Me.F25to49_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NFood.Location = New System.Drawing.Point(1252, 771)
        Me.F25to49_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_NFood.Name = "F25to49_NFood"
        Me.F25to49_NFood.ReadOnly = True
        Me.F25to49_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_NFood.TabIndex = 9127
        Me.F25to49_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NFood
        '
        Me.F20to24_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NFood.Location = New System.Drawing.Point(1187, 771)
        Me.F20to24_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_NFood.Name = "F20to24_NFood"
        Me.F20to24_NFood.ReadOnly = True
        Me.F20to24_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_NFood.TabIndex = 9126
        Me.F20to24_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_NFood
        '
        Me.F15to19_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NFood.Location = New System.Drawing.Point(1122, 771)
        Me.F15to19_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_NFood.Name = "F15to19_NFood"
        Me.F15to19_NFood.ReadOnly = True
        Me.F15to19_NFood.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_NFood.TabIndex = 9125
        Me.F15to19_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_NFood
        '
        Me.F1to4_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NFood.Location = New System.Drawing.Point(927, 771)
        Me.F1to4_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_NFood.Name = "F1to4_NFood"
        Me.F1to4_NFood.ReadOnly = True
        Me.F1to4_NFood.Size = New System.Drawing.Size(53, 22)
    End Sub

End Class
