Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'M5to14_17
        '
        Me.M5to14_17.Name = "M5to14_17"
        Me.M5to14_17.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_17.TabIndex = 6096
        Me.M5to14_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_17
        '
        Me.M15Plus_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_17.Location = New System.Drawing.Point(635, 384)
        Me.M15Plus_17.Name = "M15Plus_17"
        Me.M15Plus_17.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_17.TabIndex = 6097
        Me.M15Plus_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_16
        '
        Me.TotalM_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_16.Location = New System.Drawing.Point(427, 302)
        Me.TotalM_16.Name = "TotalM_16"
        Me.TotalM_16.ReadOnly = True
        Me.TotalM_16.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_16.TabIndex = 6067
        Me.TotalM_16.TabStop = False
        Me.TotalM_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_16
        '
        Me.MLT1_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_16.Location = New System.Drawing.Point(479, 302)
        Me.MLT1_16.Name = "MLT1_16"
        Me.MLT1_16.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_16.TabIndex = 6068
        Me.MLT1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_16
        '
        Me.M1to4_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_16.Location = New System.Drawing.Point(531, 302)
        Me.M1to4_16.Name = "M1to4_16"
        Me.M1to4_16.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_16.TabIndex = 6069
        Me.M1to4_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_16
        '
        Me.M5to14_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_16.Location = New System.Drawing.Point(583, 302)
        Me.M5to14_16.Name = "M5to14_16"
        Me.M5to14_16.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_16.TabIndex = 6070
        Me.M5to14_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_16
        '
        Me.M15Plus_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_16.Location = New System.Drawing.Point(635, 302)
        Me.M15Plus_16.Name = "M15Plus_16"
        Me.M15Plus_16.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_16.TabIndex = 6071
        Me.M15Plus_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_24
        '
        Me.F15Plus_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_24.Location = New System.Drawing.Point(895, 877)
        Me.F15Plus_24.Name = "F15Plus_24"
        Me.F15Plus_24.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_24.TabIndex = 6220
        Me.F15Plus_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_25
        '
        Me.F5to14_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_25.Location = New System.Drawing.Point(843, 918)
        Me.F5to14_25.Name = "F5to14_25"
        Me.F5to14_25.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_25.TabIndex = 6232
        Me.F5to14_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_28
        '
        Me.Total_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_28.Location = New System.Drawing.Point(375, 959)
        Me.Total_28.Name = "Total_28"
        Me.Total_28.ReadOnly = True
        Me.Total_28.Size = New System.Drawing.Size(44, 23)
        Me.Total_28.TabIndex = 6236
        Me.Total_28.TabStop = False
        Me.Total_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_25
        '
        Me.F1to4_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_25.Location = New System.Drawing.Point(791, 918)
        Me.F1to4_25.Name = "F1to4_25"
        Me.F1to4_25.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_25.TabIndex = 6231
        Me.F1to4_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_25
        '
        Me.F15Plus_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_25.Location = New System.Drawing.Point(895, 918)
        Me.F15Plus_25.Name = "F15Plus_25"
        Me.F15Plus_25.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_25.TabIndex = 6233
        Me.F15Plus_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_24
        '
        Me.F5to14_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_24.Location = New System.Drawing.Point(843, 877)
        Me.F5to14_24.Name = "F5to14_24"
        Me.F5to14_24.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_24.TabIndex = 6219
        Me.F5to14_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_24
        '
        Me.F1to4_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_24.Location = New System.Drawing.Point(791, 877)
        Me.F1to4_24.Name = "F1to4_24"
        Me.F1to4_24.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_24.TabIndex = 6218
        Me.F1to4_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_16
        '
        Me.TotalF_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_16.Location = New System.Drawing.Point(687, 302)
        Me.TotalF_16.Name = "TotalF_16"
        Me.TotalF_16.ReadOnly = True
        Me.TotalF_16.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_16.TabIndex = 6072
        Me.TotalF_16.TabStop = False
        Me.TotalF_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_16
        '
        Me.FLT1_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_16.Location = New System.Drawing.Point(739, 302)
        Me.FLT1_16.Name = "FLT1_16"
        Me.FLT1_16.Size = New System.Drawing.Size(45, 23)
        Me.FLT1_16.TabIndex = 6073
        Me.FLT1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_25
        '
        Me.FLT1_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_25.Location = New System.Drawing.Point(739, 918)
        Me.FLT1_25.Name = "FLT1_25"
        Me.FLT1_25.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_25.TabIndex = 6230
        Me.FLT1_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_16
        '
        Me.F1to4_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_16.Location = New System.Drawing.Point(791, 302)
        Me.F1to4_16.Name = "F1to4_16"
        Me.F1to4_16.Size = New System.Drawing.Size(45, 23)
        Me.F1to4_16.TabIndex = 6074
        Me.F1to4_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_25
        '
        Me.TotalF_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_25.Location = New System.Drawing.Point(687, 918)
        Me.TotalF_25.Name = "TotalF_25"
        Me.TotalF_25.ReadOnly = True
        Me.TotalF_25.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_25.TabIndex = 6229
        Me.TotalF_25.TabStop = False
        Me.TotalF_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_28
        '
        Me.Preg_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Preg_28.Location = New System.Drawing.Point(947, 959)
        Me.Preg_28.Name = "Preg_28"
        Me.Preg_28.ReadOnly = True
        Me.Preg_28.Size = New System.Drawing.Size(44, 23)
        Me.Preg_28.TabIndex = 6247
        Me.Preg_28.TabStop = False
        Me.Preg_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_23
        '
        Me.F1to4_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4_23.Location = New System.Drawing.Point(791, 754)
        Me.F1to4_23.Name = "F1to4_23"
        Me.F1to4_23.ReadOnly = True
        Me.F1to4_23.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_23.TabIndex = 6179
        Me.F1to4_23.TabStop = False
        Me.F1to4_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_25
        '
        Me.Preg_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_25.BackColor = System.Drawing.SystemColors.Window
        Me.Preg_25.Location = New System.Drawing.Point(947, 918)
        Me.Preg_25.Name = "Preg_25"
        Me.Preg_25.Size = New System.Drawing.Size(44, 23)
        Me.Preg_25.TabIndex = 6234
        Me.Preg_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_24
        '
        Me.Preg_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_24.BackColor = System.Drawing.SystemColors.Window
        Me.Preg_24.Location = New System.Drawing.Point(947, 877)
        Me.Preg_24.Name = "Preg_24"
        Me.Preg_24.Size = New System.Drawing.Size(44, 23)
        Me.Preg_24.TabIndex = 6221
        Me.Preg_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_24
        '
        Me.FLT1_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_24.Location = New System.Drawing.Point(739, 877)
        Me.FLT1_24.Name = "FLT1_24"
        Me.FLT1_24.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_24.TabIndex = 6217
        Me.FLT1_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_25
        '
        Me.M15Plus_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_25.Location = New System.Drawing.Point(635, 918)
        Me.M15Plus_25.Name = "M15Plus_25"
        Me.M15Plus_25.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_25.TabIndex = 6228
        Me.M15Plus_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_16
        '
        Me.F5to14_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_16.Location = New System.Drawing.Point(843, 302)
        Me.F5to14_16.Name = "F5to14_16"
        Me.F5to14_16.Size = New System.Drawing.Size(45, 23)
        Me.F5to14_16.TabIndex = 6075
        Me.F5to14_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_25
        '
        Me.M5to14_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_25.Location = New System.Drawing.Point(583, 918)
        Me.M5to14_25.Name = "M5to14_25"
        Me.M5to14_25.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_25.TabIndex = 6227
        Me.M5to14_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_24
        '
        Me.TotalF_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_24.Location = New System.Drawing.Point(687, 877)
        Me.TotalF_24.Name = "TotalF_24"
        Me.TotalF_24.ReadOnly = True
        Me.TotalF_24.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_24.TabIndex = 6216
        Me.TotalF_24.TabStop = False
        Me.TotalF_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_21
        '
        Me.F5to14_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_21.Location = New System.Drawing.Point(843, 672)
        Me.F5to14_21.Name = "F5to14_21"
        Me.F5to14_21.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_21.TabIndex = 6154
        Me.F5to14_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_25
        '
        Me.M1to4_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_25.Location = New System.Drawing.Point(531, 918)
        Me.M1to4_25.Name = "M1to4_25"
        Me.M1to4_25.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_25.TabIndex = 6226
        Me.M1to4_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_16
        '
        Me.F15Plus_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_16.Location = New System.Drawing.Point(895, 302)
        Me.F15Plus_16.Name = "F15Plus_16"
        Me.F15Plus_16.Size = New System.Drawing.Size(45, 23)
        Me.F15Plus_16.TabIndex = 6076
        Me.F15Plus_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_24
        '
        Me.M15Plus_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_24.Location = New System.Drawing.Point(635, 877)
        Me.M15Plus_24.Name = "M15Plus_24"
        Me.M15Plus_24.Size = New System.Drawing.Size(45, 23)
        Me.M15Plus_24.TabIndex = 6215
        Me.M15Plus_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_25
        '
        Me.MLT1_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_25.Location = New System.Drawing.Point(479, 918)
        Me.MLT1_25.Name = "MLT1_25"
        Me.MLT1_25.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_25.TabIndex = 6225
        Me.MLT1_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_19
        '
        Me.Preg_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_19.Location = New System.Drawing.Point(947, 466)
        Me.Preg_19.Name = "Preg_19"
        Me.Preg_19.Size = New System.Drawing.Size(44, 23)
        Me.Preg_19.TabIndex = 6129
        Me.Preg_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_24
        '
        Me.M5to14_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_24.Location = New System.Drawing.Point(583, 877)
        Me.M5to14_24.Name = "M5to14_24"
        Me.M5to14_24.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_24.TabIndex = 6214
        Me.M5to14_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_19
        '
        Me.F15Plus_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_19.Location = New System.Drawing.Point(895, 466)
        Me.F15Plus_19.Name = "F15Plus_19"
        Me.F15Plus_19.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_19.TabIndex = 6128
        Me.F15Plus_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_19
        '
        Me.F5to14_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_19.Location = New System.Drawing.Point(843, 466)
        Me.F5to14_19.Name = "F5to14_19"
        Me.F5to14_19.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_19.TabIndex = 6127
        Me.F5to14_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_25
        '
        Me.Total_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_25.Location = New System.Drawing.Point(375, 918)
        Me.Total_25.Name = "Total_25"
        Me.Total_25.ReadOnly = True
        Me.Total_25.Size = New System.Drawing.Size(44, 23)
        Me.Total_25.TabIndex = 6223
        Me.Total_25.TabStop = False
        Me.Total_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_19
        '
        Me.F1to4_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_19.Location = New System.Drawing.Point(791, 466)
        Me.F1to4_19.Name = "F1to4_19"
        Me.F1to4_19.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_19.TabIndex = 6126
        Me.F1to4_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_24
        '
        Me.M1to4_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_24.Location = New System.Drawing.Point(531, 877)
        Me.M1to4_24.Name = "M1to4_24"
        Me.M1to4_24.Size = New System.Drawing.Size(45, 23)
        Me.M1to4_24.TabIndex = 6213
        Me.M1to4_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_19
        '
        Me.FLT1_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_19.Location = New System.Drawing.Point(739, 466)
        Me.FLT1_19.Name = "FLT1_19"
        Me.FLT1_19.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_19.TabIndex = 6125
        Me.FLT1_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_24
        '
        Me.MLT1_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_24.Location = New System.Drawing.Point(479, 877)
        Me.MLT1_24.Name = "MLT1_24"
        Me.MLT1_24.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_24.TabIndex = 6212
        Me.MLT1_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_19
        '
        Me.M15Plus_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_19.Location = New System.Drawing.Point(635, 466)
        Me.M15Plus_19.Name = "M15Plus_19"
        Me.M15Plus_19.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_19.TabIndex = 6123
        Me.M15Plus_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_24
        '
        Me.TotalM_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_24.Location = New System.Drawing.Point(427, 877)
        Me.TotalM_24.Name = "TotalM_24"
        Me.TotalM_24.ReadOnly = True
        Me.TotalM_24.Size = New System.Drawing.Size(45, 23)
        Me.TotalM_24.TabIndex = 6211
        Me.TotalM_24.TabStop = False
        Me.TotalM_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_19
        '
        Me.M5to14_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_19.Location = New System.Drawing.Point(583, 466)
        Me.M5to14_19.Name = "M5to14_19"
        Me.M5to14_19.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_19.TabIndex = 6122
        Me.M5to14_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_25
        '
        Me.TotalM_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_25.Location = New System.Drawing.Point(427, 918)
        Me.TotalM_25.Name = "TotalM_25"
        Me.TotalM_25.ReadOnly = True
        Me.TotalM_25.Size = New System.Drawing.Size(45, 23)
        Me.TotalM_25.TabIndex = 6224
        Me.TotalM_25.TabStop = False
        Me.TotalM_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_19
        '
        Me.M1to4_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_19.Location = New System.Drawing.Point(531, 466)
        Me.M1to4_19.Name = "M1to4_19"
        Me.M1to4_19.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_19.TabIndex = 6121
        Me.M1to4_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_19
        '
        Me.MLT1_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_19.Location = New System.Drawing.Point(479, 466)
        Me.MLT1_19.Name = "MLT1_19"
        Me.MLT1_19.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_19.TabIndex = 6120
        Me.MLT1_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_19
        '
        Me.TotalM_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_19.Location = New System.Drawing.Point(427, 466)
        Me.TotalM_19.Name = "TotalM_19"
        Me.TotalM_19.ReadOnly = True
        Me.TotalM_19.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_19.TabIndex = 6119
        Me.TotalM_19.TabStop = False
        Me.TotalM_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_24
        '
        Me.Total_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_24.Location = New System.Drawing.Point(375, 877)
        Me.Total_24.Name = "Total_24"
        Me.Total_24.ReadOnly = True
        Me.Total_24.Size = New System.Drawing.Size(44, 23)
        Me.Total_24.TabIndex = 6210
        Me.Total_24.TabStop = False
        Me.Total_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_19
        '
        Me.Total_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_19.Location = New System.Drawing.Point(375, 466)
        Me.Total_19.Name = "Total_19"
        Me.Total_19.ReadOnly = True
        Me.Total_19.Size = New System.Drawing.Size(44, 23)
        Me.Total_19.TabIndex = 6118
        Me.Total_19.TabStop = False
        Me.Total_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_23
        '
        Me.F15Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15Plus_23.Location = New System.Drawing.Point(895, 754)
        Me.F15Plus_23.Name = "F15Plus_23"
        Me.F15Plus_23.ReadOnly = True
        Me.F15Plus_23.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_23.TabIndex = 6181
        Me.F15Plus_23.TabStop = False
        Me.F15Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_18
        '
        Me.Preg_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_18.BackColor = System.Drawing.SystemColors.Window
        Me.Preg_18.Location = New System.Drawing.Point(947, 425)
        Me.Preg_18.Name = "Preg_18"
        Me.Preg_18.Size = New System.Drawing.Size(44, 23)
        Me.Preg_18.TabIndex = 6116
        Me.Preg_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_23
        '
        Me.F5to14_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F5to14_23.Location = New System.Drawing.Point(843, 754)
        Me.F5to14_23.Name = "F5to14_23"
        Me.F5to14_23.ReadOnly = True
        Me.F5to14_23.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_23.TabIndex = 6180
        Me.F5to14_23.TabStop = False
        Me.F5to14_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_18
        '
        Me.F15Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_18.Location = New System.Drawing.Point(895, 425)
        Me.F15Plus_18.Name = "F15Plus_18"
        Me.F15Plus_18.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_18.TabIndex = 6115
        Me.F15Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(1, 910)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(370, 40)
        Me.Label49.TabIndex = 134
        Me.Label49.Text = "2.5 Number of persons who are on 2nd line regimen during the reporting period (su" &
    "bset of total)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(1, 869)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(370, 40)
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
        Me.Label52.Location = New System.Drawing.Point(1, 951)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(370, 40)
        Me.Label52.TabIndex = 137
        Me.Label52.Text = "2.8 Current number of persons on ART at the end of the quarter  (total of 1st lin" &
    "e, 2nd line, other and unrecorded regimen)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F5to14_18
        '
        Me.F5to14_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_18.Location = New System.Drawing.Point(843, 425)
        Me.F5to14_18.Name = "F5to14_18"
        Me.F5to14_18.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_18.TabIndex = 6114
        Me.F5to14_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_18
        '
        Me.F1to4_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_18.Location = New System.Drawing.Point(791, 425)
        Me.F1to4_18.Name = "F1to4_18"
        Me.F1to4_18.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_18.TabIndex = 6113
        Me.F1to4_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_23
        '
        Me.M5to14_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M5to14_23.Location = New System.Drawing.Point(583, 754)
        Me.M5to14_23.Name = "M5to14_23"
        Me.M5to14_23.ReadOnly = True
        Me.M5to14_23.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_23.TabIndex = 6175
        Me.M5to14_23.TabStop = False
        Me.M5to14_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_23
        '
        Me.M15Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M15Plus_23.Location = New System.Drawing.Point(635, 754)
        Me.M15Plus_23.Name = "M15Plus_23"
        Me.M15Plus_23.ReadOnly = True
        Me.M15Plus_23.Size = New System.Drawing.Size(45, 23)
        Me.M15Plus_23.TabIndex = 6176
        Me.M15Plus_23.TabStop = False
        Me.M15Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_18
        '
        Me.FLT1_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_18.Location = New System.Drawing.Point(739, 425)
        Me.FLT1_18.Name = "FLT1_18"
        Me.FLT1_18.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_18.TabIndex = 6112
        Me.FLT1_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_23
        '
        Me.MLT1_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MLT1_23.Location = New System.Drawing.Point(479, 754)
        Me.MLT1_23.Name = "MLT1_23"
        Me.MLT1_23.ReadOnly = True
        Me.MLT1_23.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_23.TabIndex = 6173
        Me.MLT1_23.TabStop = False
        Me.MLT1_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_23
        '
        Me.FLT1_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FLT1_23.Location = New System.Drawing.Point(739, 754)
        Me.FLT1_23.Name = "FLT1_23"
        Me.FLT1_23.ReadOnly = True
        Me.FLT1_23.Size = New System.Drawing.Size(45, 23)
        Me.FLT1_23.TabIndex = 6178
        Me.FLT1_23.TabStop = False
        Me.FLT1_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_23
        '
        Me.TotalF_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_23.Location = New System.Drawing.Point(687, 754)
        Me.TotalF_23.Name = "TotalF_23"
        Me.TotalF_23.ReadOnly = True
        Me.TotalF_23.Size = New System.Drawing.Size(45, 23)
        Me.TotalF_23.TabIndex = 6177
        Me.TotalF_23.TabStop = False
        Me.TotalF_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_18
        '
        Me.TotalF_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_18.Location = New System.Drawing.Point(687, 425)
        Me.TotalF_18.Name = "TotalF_18"
        Me.TotalF_18.ReadOnly = True
        Me.TotalF_18.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_18.TabIndex = 6111
        Me.TotalF_18.TabStop = False
        Me.TotalF_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_23
        '
        Me.TotalM_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_23.Location = New System.Drawing.Point(427, 754)
        Me.TotalM_23.Name = "TotalM_23"
        Me.TotalM_23.ReadOnly = True
        Me.TotalM_23.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_23.TabIndex = 6172
        Me.TotalM_23.TabStop = False
        Me.TotalM_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_18
        '
        Me.M15Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_18.Location = New System.Drawing.Point(635, 425)
        Me.M15Plus_18.Name = "M15Plus_18"
        Me.M15Plus_18.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_18.TabIndex = 6110
        Me.M15Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_23
        '
        Me.Total_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_23.Location = New System.Drawing.Point(375, 754)
        Me.Total_23.Name = "Total_23"
        Me.Total_23.ReadOnly = True
        Me.Total_23.Size = New System.Drawing.Size(44, 23)
        Me.Total_23.TabIndex = 6171
        Me.Total_23.TabStop = False
        Me.Total_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_18
        '
        Me.M5to14_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_18.Location = New System.Drawing.Point(583, 425)
        Me.M5to14_18.Name = "M5to14_18"
        Me.M5to14_18.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_18.TabIndex = 6109
        Me.M5to14_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_22
        '
        Me.Preg_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_22.Location = New System.Drawing.Point(947, 713)
        Me.Preg_22.Name = "Preg_22"
        Me.Preg_22.Size = New System.Drawing.Size(44, 23)
        Me.Preg_22.TabIndex = 6169
        Me.Preg_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_18
        '
        Me.M1to4_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_18.Location = New System.Drawing.Point(531, 425)
        Me.M1to4_18.Name = "M1to4_18"
        Me.M1to4_18.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_18.TabIndex = 6108
        Me.M1to4_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_22
        '
        Me.F15Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_22.Location = New System.Drawing.Point(895, 713)
        Me.F15Plus_22.Name = "F15Plus_22"
        Me.F15Plus_22.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_22.TabIndex = 6168
        Me.F15Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_23
        '
        Me.Preg_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Preg_23.Location = New System.Drawing.Point(947, 754)
        Me.Preg_23.Name = "Preg_23"
        Me.Preg_23.ReadOnly = True
        Me.Preg_23.Size = New System.Drawing.Size(44, 23)
        Me.Preg_23.TabIndex = 6182
        Me.Preg_23.TabStop = False
        Me.Preg_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_211
        '
        Me.Preg_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_211.Enabled = False
        Me.Preg_211.Location = New System.Drawing.Point(947, 836)
        Me.Preg_211.Name = "Preg_211"
        Me.Preg_211.Size = New System.Drawing.Size(44, 23)
        Me.Preg_211.TabIndex = 6208
        Me.Preg_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_18
        '
        Me.MLT1_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_18.Location = New System.Drawing.Point(479, 425)
        Me.MLT1_18.Name = "MLT1_18"
        Me.MLT1_18.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_18.TabIndex = 6107
        Me.MLT1_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_21
        '
        Me.F15Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_21.Location = New System.Drawing.Point(895, 672)
        Me.F15Plus_21.Name = "F15Plus_21"
        Me.F15Plus_21.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_21.TabIndex = 6155
        Me.F15Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_211
        '
        Me.F15Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_211.Location = New System.Drawing.Point(895, 836)
        Me.F15Plus_211.Name = "F15Plus_211"
        Me.F15Plus_211.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_211.TabIndex = 6207
        Me.F15Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(1, 746)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(370, 40)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "2.3 Cummulative number of persons ever started on ART at this facility at the end" &
    " of the reporting quarter"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Preg_210
        '
        Me.Preg_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_210.BackColor = System.Drawing.SystemColors.Window
        Me.Preg_210.Location = New System.Drawing.Point(947, 795)
        Me.Preg_210.Name = "Preg_210"
        Me.Preg_210.Size = New System.Drawing.Size(44, 23)
        Me.Preg_210.TabIndex = 6195
        Me.Preg_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_210
        '
        Me.F15Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_210.Location = New System.Drawing.Point(895, 795)
        Me.F15Plus_210.Name = "F15Plus_210"
        Me.F15Plus_210.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_210.TabIndex = 6194
        Me.F15Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_23
        '
        Me.M1to4_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M1to4_23.Location = New System.Drawing.Point(531, 754)
        Me.M1to4_23.Name = "M1to4_23"
        Me.M1to4_23.ReadOnly = True
        Me.M1to4_23.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_23.TabIndex = 6174
        Me.M1to4_23.TabStop = False
        Me.M1to4_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_211
        '
        Me.F5to14_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_211.Location = New System.Drawing.Point(843, 836)
        Me.F5to14_211.Name = "F5to14_211"
        Me.F5to14_211.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_211.TabIndex = 6206
        Me.F5to14_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_18
        '
        Me.TotalM_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_18.Location = New System.Drawing.Point(427, 425)
        Me.TotalM_18.Name = "TotalM_18"
        Me.TotalM_18.ReadOnly = True
        Me.TotalM_18.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_18.TabIndex = 6106
        Me.TotalM_18.TabStop = False
        Me.TotalM_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_18
        '
        Me.Total_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_18.Location = New System.Drawing.Point(375, 425)
        Me.Total_18.Name = "Total_18"
        Me.Total_18.ReadOnly = True
        Me.Total_18.Size = New System.Drawing.Size(44, 23)
        Me.Total_18.TabIndex = 6105
        Me.Total_18.TabStop = False
        Me.Total_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_210
        '
        Me.F5to14_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_210.Location = New System.Drawing.Point(843, 795)
        Me.F5to14_210.Name = "F5to14_210"
        Me.F5to14_210.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_210.TabIndex = 6193
        Me.F5to14_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_211
        '
        Me.F1to4_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_211.Location = New System.Drawing.Point(791, 836)
        Me.F1to4_211.Name = "F1to4_211"
        Me.F1to4_211.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_211.TabIndex = 6205
        Me.F1to4_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_22
        '
        Me.Total_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_22.Location = New System.Drawing.Point(375, 713)
        Me.Total_22.Name = "Total_22"
        Me.Total_22.ReadOnly = True
        Me.Total_22.Size = New System.Drawing.Size(44, 23)
        Me.Total_22.TabIndex = 6158
        Me.Total_22.TabStop = False
        Me.Total_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_21
        '
        Me.F1to4_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_21.Location = New System.Drawing.Point(791, 672)
        Me.F1to4_21.Name = "F1to4_21"
        Me.F1to4_21.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_21.TabIndex = 6153
        Me.F1to4_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_211
        '
        Me.FLT1_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_211.Location = New System.Drawing.Point(739, 836)
        Me.FLT1_211.Name = "FLT1_211"
        Me.FLT1_211.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_211.TabIndex = 6204
        Me.FLT1_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_210
        '
        Me.F1to4_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_210.Location = New System.Drawing.Point(791, 795)
        Me.F1to4_210.Name = "F1to4_210"
        Me.F1to4_210.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_210.TabIndex = 6192
        Me.F1to4_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_15
        '
        Me.Preg_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_15.Location = New System.Drawing.Point(947, 261)
        Me.Preg_15.Name = "Preg_15"
        Me.Preg_15.Size = New System.Drawing.Size(44, 23)
        Me.Preg_15.TabIndex = 6064
        Me.Preg_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_21
        '
        Me.FLT1_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_21.Location = New System.Drawing.Point(739, 672)
        Me.FLT1_21.Name = "FLT1_21"
        Me.FLT1_21.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_21.TabIndex = 6152
        Me.FLT1_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_211
        '
        Me.TotalF_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_211.Location = New System.Drawing.Point(687, 836)
        Me.TotalF_211.Name = "TotalF_211"
        Me.TotalF_211.ReadOnly = True
        Me.TotalF_211.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_211.TabIndex = 6203
        Me.TotalF_211.TabStop = False
        Me.TotalF_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_15
        '
        Me.F15Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_15.Location = New System.Drawing.Point(895, 261)
        Me.F15Plus_15.Name = "F15Plus_15"
        Me.F15Plus_15.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_15.TabIndex = 6063
        Me.F15Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_210
        '
        Me.FLT1_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_210.Location = New System.Drawing.Point(739, 795)
        Me.FLT1_210.Name = "FLT1_210"
        Me.FLT1_210.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_210.TabIndex = 6191
        Me.FLT1_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_22
        '
        Me.M15Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_22.Location = New System.Drawing.Point(635, 713)
        Me.M15Plus_22.Name = "M15Plus_22"
        Me.M15Plus_22.Size = New System.Drawing.Size(45, 23)
        Me.M15Plus_22.TabIndex = 6163
        Me.M15Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_211
        '
        Me.M15Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_211.Location = New System.Drawing.Point(635, 836)
        Me.M15Plus_211.Name = "M15Plus_211"
        Me.M15Plus_211.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_211.TabIndex = 6202
        Me.M15Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_22
        '
        Me.M1to4_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_22.Location = New System.Drawing.Point(531, 713)
        Me.M1to4_22.Name = "M1to4_22"
        Me.M1to4_22.Size = New System.Drawing.Size(45, 23)
        Me.M1to4_22.TabIndex = 6161
        Me.M1to4_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_22
        '
        Me.F5to14_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_22.Location = New System.Drawing.Point(843, 713)
        Me.F5to14_22.Name = "F5to14_22"
        Me.F5to14_22.Size = New System.Drawing.Size(45, 23)
        Me.F5to14_22.TabIndex = 6167
        Me.F5to14_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_210
        '
        Me.TotalF_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_210.Location = New System.Drawing.Point(687, 795)
        Me.TotalF_210.Name = "TotalF_210"
        Me.TotalF_210.ReadOnly = True
        Me.TotalF_210.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_210.TabIndex = 6190
        Me.TotalF_210.TabStop = False
        Me.TotalF_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_211
        '
        Me.M5to14_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_211.Location = New System.Drawing.Point(583, 836)
        Me.M5to14_211.Name = "M5to14_211"
        Me.M5to14_211.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_211.TabIndex = 6201
        Me.M5to14_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_15
        '
        Me.F5to14_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_15.Location = New System.Drawing.Point(843, 261)
        Me.F5to14_15.Name = "F5to14_15"
        Me.F5to14_15.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_15.TabIndex = 6062
        Me.F5to14_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_14
        '
        Me.F1to4_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_14.Location = New System.Drawing.Point(791, 220)
        Me.F1to4_14.Name = "F1to4_14"
        Me.F1to4_14.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_14.TabIndex = 6048
        Me.F1to4_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_211
        '
        Me.M1to4_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_211.Location = New System.Drawing.Point(531, 836)
        Me.M1to4_211.Name = "M1to4_211"
        Me.M1to4_211.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_211.TabIndex = 6200
        Me.M1to4_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_210
        '
        Me.M15Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_210.Location = New System.Drawing.Point(635, 795)
        Me.M15Plus_210.Name = "M15Plus_210"
        Me.M15Plus_210.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_210.TabIndex = 6189
        Me.M15Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_13
        '
        Me.F1to4_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4_13.Location = New System.Drawing.Point(791, 179)
        Me.F1to4_13.Name = "F1to4_13"
        Me.F1to4_13.ReadOnly = True
        Me.F1to4_13.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_13.TabIndex = 6035
        Me.F1to4_13.TabStop = False
        Me.F1to4_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_22
        '
        Me.FLT1_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_22.Location = New System.Drawing.Point(739, 713)
        Me.FLT1_22.Name = "FLT1_22"
        Me.FLT1_22.Size = New System.Drawing.Size(45, 23)
        Me.FLT1_22.TabIndex = 6165
        Me.FLT1_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_211
        '
        Me.MLT1_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_211.Location = New System.Drawing.Point(479, 836)
        Me.MLT1_211.Name = "MLT1_211"
        Me.MLT1_211.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_211.TabIndex = 6199
        Me.MLT1_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_22
        '
        Me.TotalF_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_22.Location = New System.Drawing.Point(687, 713)
        Me.TotalF_22.Name = "TotalF_22"
        Me.TotalF_22.ReadOnly = True
        Me.TotalF_22.Size = New System.Drawing.Size(45, 23)
        Me.TotalF_22.TabIndex = 6164
        Me.TotalF_22.TabStop = False
        Me.TotalF_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_210
        '
        Me.M5to14_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_210.Location = New System.Drawing.Point(583, 795)
        Me.M5to14_210.Name = "M5to14_210"
        Me.M5to14_210.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_210.TabIndex = 6188
        Me.M5to14_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_11
        '
        Me.F5to14_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_11.Location = New System.Drawing.Point(843, 97)
        Me.F5to14_11.Name = "F5to14_11"
        Me.F5to14_11.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_11.TabIndex = 6010
        Me.F5to14_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_211
        '
        Me.TotalM_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_211.Location = New System.Drawing.Point(427, 836)
        Me.TotalM_211.Name = "TotalM_211"
        Me.TotalM_211.ReadOnly = True
        Me.TotalM_211.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_211.TabIndex = 6198
        Me.TotalM_211.TabStop = False
        Me.TotalM_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_15
        '
        Me.F1to4_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_15.Location = New System.Drawing.Point(791, 261)
        Me.F1to4_15.Name = "F1to4_15"
        Me.F1to4_15.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_15.TabIndex = 6061
        Me.F1to4_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_15
        '
        Me.FLT1_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_15.Location = New System.Drawing.Point(739, 261)
        Me.FLT1_15.Name = "FLT1_15"
        Me.FLT1_15.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_15.TabIndex = 6060
        Me.FLT1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_210
        '
        Me.M1to4_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_210.Location = New System.Drawing.Point(531, 795)
        Me.M1to4_210.Name = "M1to4_210"
        Me.M1to4_210.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_210.TabIndex = 6187
        Me.M1to4_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_211
        '
        Me.Total_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_211.Location = New System.Drawing.Point(375, 836)
        Me.Total_211.Name = "Total_211"
        Me.Total_211.ReadOnly = True
        Me.Total_211.Size = New System.Drawing.Size(44, 23)
        Me.Total_211.TabIndex = 6197
        Me.Total_211.TabStop = False
        Me.Total_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_15
        '
        Me.TotalF_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_15.Location = New System.Drawing.Point(687, 261)
        Me.TotalF_15.Name = "TotalF_15"
        Me.TotalF_15.ReadOnly = True
        Me.TotalF_15.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_15.TabIndex = 6059
        Me.TotalF_15.TabStop = False
        Me.TotalF_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_21
        '
        Me.M15Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_21.Location = New System.Drawing.Point(635, 672)
        Me.M15Plus_21.Name = "M15Plus_21"
        Me.M15Plus_21.Size = New System.Drawing.Size(45, 23)
        Me.M15Plus_21.TabIndex = 6150
        Me.M15Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(1, 664)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(370, 40)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "2.1 Cumulative number of persons ever started ART at this facility at beginning " &
    "of the reporting quarter"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1_210
        '
        Me.MLT1_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_210.Location = New System.Drawing.Point(479, 795)
        Me.MLT1_210.Name = "MLT1_210"
        Me.MLT1_210.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_210.TabIndex = 6186
        Me.MLT1_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_22
        '
        Me.F1to4_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_22.Location = New System.Drawing.Point(791, 713)
        Me.F1to4_22.Name = "F1to4_22"
        Me.F1to4_22.Size = New System.Drawing.Size(45, 23)
        Me.F1to4_22.TabIndex = 6166
        Me.F1to4_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_21
        '
        Me.Preg_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_21.Location = New System.Drawing.Point(947, 672)
        Me.Preg_21.Name = "Preg_21"
        Me.Preg_21.Size = New System.Drawing.Size(44, 23)
        Me.Preg_21.TabIndex = 6156
        Me.Preg_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_21
        '
        Me.M5to14_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_21.Location = New System.Drawing.Point(583, 672)
        Me.M5to14_21.Name = "M5to14_21"
        Me.M5to14_21.Size = New System.Drawing.Size(45, 23)
        Me.M5to14_21.TabIndex = 6149
        Me.M5to14_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(1, 705)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(370, 40)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "2.2 Persons NEWLY initiated on ART at this facility during the reporting quarter " &
    "(EXCLUDE TI)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalM_210
        '
        Me.TotalM_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_210.Location = New System.Drawing.Point(427, 795)
        Me.TotalM_210.Name = "TotalM_210"
        Me.TotalM_210.ReadOnly = True
        Me.TotalM_210.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_210.TabIndex = 6185
        Me.TotalM_210.TabStop = False
        Me.TotalM_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_21
        '
        Me.MLT1_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_21.Location = New System.Drawing.Point(479, 672)
        Me.MLT1_21.Name = "MLT1_21"
        Me.MLT1_21.Size = New System.Drawing.Size(45, 23)
        Me.MLT1_21.TabIndex = 6147
        Me.MLT1_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_21
        '
        Me.M1to4_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_21.Location = New System.Drawing.Point(531, 672)
        Me.M1to4_21.Name = "M1to4_21"
        Me.M1to4_21.Size = New System.Drawing.Size(45, 23)
        Me.M1to4_21.TabIndex = 6148
        Me.M1to4_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_15
        '
        Me.M15Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_15.Location = New System.Drawing.Point(635, 261)
        Me.M15Plus_15.Name = "M15Plus_15"
        Me.M15Plus_15.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_15.TabIndex = 6058
        Me.M15Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_15
        '
        Me.M5to14_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_15.Location = New System.Drawing.Point(583, 261)
        Me.M5to14_15.Name = "M5to14_15"
        Me.M5to14_15.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_15.TabIndex = 6057
        Me.M5to14_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_210
        '
        Me.Total_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_210.Location = New System.Drawing.Point(375, 795)
        Me.Total_210.Name = "Total_210"
        Me.Total_210.ReadOnly = True
        Me.Total_210.Size = New System.Drawing.Size(44, 23)
        Me.Total_210.TabIndex = 6184
        Me.Total_210.TabStop = False
        Me.Total_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_15
        '
        Me.M1to4_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_15.Location = New System.Drawing.Point(531, 261)
        Me.M1to4_15.Name = "M1to4_15"
        Me.M1to4_15.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_15.TabIndex = 6056
        Me.M1to4_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_21
        '
        Me.TotalF_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_21.Location = New System.Drawing.Point(687, 672)
        Me.TotalF_21.Name = "TotalF_21"
        Me.TotalF_21.ReadOnly = True
        Me.TotalF_21.Size = New System.Drawing.Size(44, 23)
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
        Me.Label53.Location = New System.Drawing.Point(1, 828)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(370, 40)
        Me.Label53.TabIndex = 136
        Me.Label53.Text = "2.11 Cumulative number of persons ever  on ART at this facility at the end of the" &
    " quarter (include TI on ART)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1_15
        '
        Me.MLT1_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_15.Location = New System.Drawing.Point(479, 261)
        Me.MLT1_15.Name = "MLT1_15"
        Me.MLT1_15.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_15.TabIndex = 6055
        Me.MLT1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_21
        '
        Me.TotalM_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_21.Location = New System.Drawing.Point(427, 672)
        Me.TotalM_21.Name = "TotalM_21"
        Me.TotalM_21.ReadOnly = True
        Me.TotalM_21.Size = New System.Drawing.Size(45, 23)
        Me.TotalM_21.TabIndex = 6146
        Me.TotalM_21.TabStop = False
        Me.TotalM_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_22
        '
        Me.M5to14_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_22.Location = New System.Drawing.Point(583, 713)
        Me.M5to14_22.Name = "M5to14_22"
        Me.M5to14_22.Size = New System.Drawing.Size(45, 23)
        Me.M5to14_22.TabIndex = 6162
        Me.M5to14_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_15
        '
        Me.Total_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_15.Location = New System.Drawing.Point(375, 261)
        Me.Total_15.Name = "Total_15"
        Me.Total_15.ReadOnly = True
        Me.Total_15.Size = New System.Drawing.Size(44, 23)
        Me.Total_15.TabIndex = 6053
        Me.Total_15.TabStop = False
        Me.Total_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_14
        '
        Me.Preg_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_14.Location = New System.Drawing.Point(947, 220)
        Me.Preg_14.Name = "Preg_14"
        Me.Preg_14.Size = New System.Drawing.Size(44, 23)
        Me.Preg_14.TabIndex = 6051
        Me.Preg_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_21
        '
        Me.Total_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_21.Location = New System.Drawing.Point(375, 672)
        Me.Total_21.Name = "Total_21"
        Me.Total_21.ReadOnly = True
        Me.Total_21.Size = New System.Drawing.Size(45, 23)
        Me.Total_21.TabIndex = 6145
        Me.Total_21.TabStop = False
        Me.Total_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_14
        '
        Me.F15Plus_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_14.Location = New System.Drawing.Point(895, 220)
        Me.F15Plus_14.Name = "F15Plus_14"
        Me.F15Plus_14.Size = New System.Drawing.Size(44, 23)

    End Sub
End Class
