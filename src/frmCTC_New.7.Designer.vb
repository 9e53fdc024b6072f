Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Label23
        '
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(612, 31)
        Label23.TabIndex = 0
        Label23.Text = "Males"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        TableLayoutPanel3.SetColumnSpan(Label22, 11)
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(1185, 27)
        Label22.Margin = New System.Windows.Forms.Padding(0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(761, 31)
        Label22.TabIndex = 3
        Label22.Text = "Females"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.Blue
        Label20.Location = New System.Drawing.Point(706, 59)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(60, 49)
        Label20.TabIndex = 22
        Label20.Text = "1-4 years"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.Blue
        Label21.Location = New System.Drawing.Point(637, 59)
        Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(60, 49)
        Label21.TabIndex = 21
        Label21.Text = "<1 year"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(568, 59)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(60, 49)
        Label6.TabIndex = 125
        Label6.Text = "Total"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        OpenFileDialog1.FileName = "OpenFileDialog1"
        OpenFileDialog1.Filter = """*.mdb|*.mdb|All Files|*.*"""
        '
        'Timer1
        '
        Timer1.Enabled = True
        '
        'ToolTip1
        '
        ToolTip1.IsBalloon = True
        '
        'Num_M15to19
        '
        Num_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Num_M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Num_M15to19.Location = New System.Drawing.Point(705, 94)
        Num_M15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Num_M15to19.Name = "Num_M15to19"
        Num_M15to19.Size = New System.Drawing.Size(71, 26)
        Num_M15to19.TabIndex = 9503
        Num_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Blue
        Label7.Location = New System.Drawing.Point(775, 59)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(60, 49)
        Label7.TabIndex = 126
        Label7.Text = "5-9 years"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Blue
        Label8.Location = New System.Drawing.Point(1120, 59)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(60, 49)
        Label8.TabIndex = 127
        Label8.Text = "50+ years"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(1189, 59)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(60, 49)
        Label9.TabIndex = 128
        Label9.Text = "Total"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Blue
        Label10.Location = New System.Drawing.Point(1258, 59)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(60, 49)
        Label10.TabIndex = 129
        Label10.Text = "<1 year"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.ForeColor = System.Drawing.Color.Blue
        Label56.Location = New System.Drawing.Point(1879, 762)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(59, 34)
        Label56.TabIndex = 277
        Label56.Text = "Breast Feeding"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Blue
        Label11.Location = New System.Drawing.Point(1327, 59)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(60, 49)
        Label11.TabIndex = 130
        Label11.Text = "1-4 years"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.Blue
        Label12.Location = New System.Drawing.Point(1396, 59)
        Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(60, 49)
        Label12.TabIndex = 131
        Label12.Text = "5-9 years"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Blue
        Label13.Location = New System.Drawing.Point(1741, 59)
        Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(60, 49)
        Label13.TabIndex = 132
        Label13.Text = "50+ years"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Blue
        Label14.Location = New System.Drawing.Point(1810, 59)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(60, 49)
        Label14.TabIndex = 133
        Label14.Text = "Pregnant women"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalF_13
        '
        TotalF_13.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalF_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalF_13.Location = New System.Drawing.Point(1189, 222)
        TotalF_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalF_13.Name = "TotalF_13"
        TotalF_13.ReadOnly = True
        TotalF_13.Size = New System.Drawing.Size(59, 23)
        TotalF_13.TabIndex = 6033
        TotalF_13.TabStop = False
        TotalF_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_12
        '
        FLT1N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        FLT1N_12.Location = New System.Drawing.Point(1258, 172)
        FLT1N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        FLT1N_12.Name = "FLT1N_12"
        FLT1N_12.Size = New System.Drawing.Size(59, 23)
        FLT1N_12.TabIndex = 7026
        FLT1N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_13
        '
        FLT1N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        FLT1N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FLT1N_13.Location = New System.Drawing.Point(1258, 222)
        FLT1N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        FLT1N_13.Name = "FLT1N_13"
        FLT1N_13.ReadOnly = True
        FLT1N_13.Size = New System.Drawing.Size(59, 23)
        FLT1N_13.TabIndex = 6034
        FLT1N_13.TabStop = False
        FLT1N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_12
        '
        F5to9N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        F5to9N_12.Location = New System.Drawing.Point(1396, 172)
        F5to9N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        F5to9N_12.Name = "F5to9N_12"
        F5to9N_12.Size = New System.Drawing.Size(59, 23)
        F5to9N_12.TabIndex = 7028
        F5to9N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label198
        '
        Label198.AutoSize = True
        Label198.BackColor = System.Drawing.SystemColors.ButtonFace
        Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label198.Location = New System.Drawing.Point(5, 259)
        Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(485, 49)
        Label198.TabIndex = 109
        Label198.Text = "1.4 Number of persons who received care during the reporting quarter"
        Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label16.Location = New System.Drawing.Point(5, 309)
        Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(485, 49)
        Label16.TabIndex = 134
        Label16.Text = "1.5 Number of persons who received cotrimoxazole during the reporting quarter (su" & 
    "bset of received care)"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label17.Location = New System.Drawing.Point(5, 359)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(485, 49)
        Label17.TabIndex = 135
        Label17.Text = "1.6 Number of persons screened for TB in the reporting quarter (subset of received " & 
    "care)"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label24.Location = New System.Drawing.Point(5, 459)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(485, 49)
        Label24.TabIndex = 138
        Label24.Text = "1.7 Number of persons who started on TB treatment (Pre ART and ART) (subset of rec" & 
    "eive care)"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label19.Location = New System.Drawing.Point(5, 509)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(485, 49)
        Label19.TabIndex = 137
        Label19.Text = "1.8 Number of HIV positive clinically malnourished persons identified during the q" & 
    "uarter (subset of received care)"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label18.Location = New System.Drawing.Point(5, 559)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(485, 49)
        Label18.TabIndex = 136
        Label18.Text = "1.9 Number of HIV positive clinically malnourished received therapeutic and/or sup" & 
    "plementary food (subset of malnourished)"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label15.Location = New System.Drawing.Point(5, 609)
        Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(485, 49)
        Label15.TabIndex = 139
        Label15.Text = "1.10 Number medically eligible for ART but not yet started (subset of pre-ART)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.SystemColors.AppWorkspace
        TableLayoutPanel3.SetColumnSpan(Label27, 22)
        Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(1, 1)
        Label27.Margin = New System.Windows.Forms.Padding(0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(1945, 25)
        Label27.TabIndex = 242
        Label27.Text = "HIV CARE (Pre ART and ART)"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1N_12
        '
        MLT1N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        MLT1N_12.Location = New System.Drawing.Point(637, 172)
        MLT1N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        MLT1N_12.Name = "MLT1N_12"
        MLT1N_12.Size = New System.Drawing.Size(59, 23)
        MLT1N_12.TabIndex = 7018
        MLT1N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_12
        '
        TotalM_12.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalM_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalM_12.Location = New System.Drawing.Point(568, 172)
        TotalM_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalM_12.Name = "TotalM_12"
        TotalM_12.ReadOnly = True
        TotalM_12.Size = New System.Drawing.Size(59, 23)
        TotalM_12.TabIndex = 6015
        TotalM_12.TabStop = False
        TotalM_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_12
        '
        M5to9N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        M5to9N_12.Location = New System.Drawing.Point(775, 172)
        M5to9N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        M5to9N_12.Name = "M5to9N_12"
        M5to9N_12.Size = New System.Drawing.Size(59, 23)
        M5to9N_12.TabIndex = 7020
        M5to9N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_13
        '
        M1to4N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        M1to4N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        M1to4N_13.Location = New System.Drawing.Point(707, 222)
        M1to4N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        M1to4N_13.Name = "M1to4N_13"
        M1to4N_13.ReadOnly = True
        M1to4N_13.Size = New System.Drawing.Size(57, 23)
        M1to4N_13.TabIndex = 6030
        M1to4N_13.TabStop = False
        M1to4N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_16
        '
        Total_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Total_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Total_16.Location = New System.Drawing.Point(499, 372)
        Total_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Total_16.Name = "Total_16"
        Total_16.ReadOnly = True
        Total_16.Size = New System.Drawing.Size(59, 23)
        Total_16.TabIndex = 6066
        Total_16.TabStop = False
        Total_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_11
        '
        TotalF_11.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalF_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalF_11.Location = New System.Drawing.Point(1190, 122)
        TotalF_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalF_11.Name = "TotalF_11"
        TotalF_11.ReadOnly = True
        TotalF_11.Size = New System.Drawing.Size(57, 23)
        TotalF_11.TabIndex = 6007
        TotalF_11.TabStop = False
        TotalF_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_17
        '
        Total_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Total_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Total_17.Location = New System.Drawing.Point(500, 472)
        Total_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Total_17.Name = "Total_17"
        Total_17.ReadOnly = True
        Total_17.Size = New System.Drawing.Size(57, 23)
        Total_17.TabIndex = 6092
        Total_17.TabStop = False
        Total_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_19
        '
        TotalF_19.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalF_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalF_19.Location = New System.Drawing.Point(1190, 572)
        TotalF_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalF_19.Name = "TotalF_19"
        TotalF_19.ReadOnly = True
        TotalF_19.Size = New System.Drawing.Size(57, 23)
        TotalF_19.TabIndex = 6124
        TotalF_19.TabStop = False
        TotalF_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_110
        '
        Total_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Total_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Total_110.Location = New System.Drawing.Point(500, 622)
        Total_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Total_110.Name = "Total_110"
        Total_110.ReadOnly = True
        Total_110.Size = New System.Drawing.Size(57, 23)
        Total_110.TabIndex = 6131
        Total_110.TabStop = False
        Total_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_12
        '
        F1to4N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        F1to4N_12.Location = New System.Drawing.Point(1327, 172)
        F1to4N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        F1to4N_12.Name = "F1to4N_12"
        F1to4N_12.Size = New System.Drawing.Size(59, 23)
        F1to4N_12.TabIndex = 7027
        F1to4N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Label29.Location = New System.Drawing.Point(1, 27)
        Label29.Margin = New System.Windows.Forms.Padding(0)
        Label29.Name = "Label29"
        TableLayoutPanel3.SetRowSpan(Label29, 2)
        Label29.Size = New System.Drawing.Size(493, 81)
        Label29.TabIndex = 245
        '
        'TotalM_17
        '
        TotalM_17.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalM_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalM_17.Location = New System.Drawing.Point(569, 472)
        TotalM_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalM_17.Name = "TotalM_17"
        TotalM_17.ReadOnly = True
        TotalM_17.Size = New System.Drawing.Size(57, 23)
        TotalM_17.TabIndex = 6093
        TotalM_17.TabStop = False
        TotalM_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_17
        '
        MLT1N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        MLT1N_17.Location = New System.Drawing.Point(638, 472)
        MLT1N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        MLT1N_17.Name = "MLT1N_17"
        MLT1N_17.Size = New System.Drawing.Size(57, 23)
        MLT1N_17.TabIndex = 7103
        MLT1N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.BackColor = System.Drawing.SystemColors.ButtonFace
        Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.Location = New System.Drawing.Point(5, 659)
        Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(485, 49)
        Label99.TabIndex = 290
        Label99.Text = "1.12 Number of Pregnant Women initiated ARV prophylaxis for PMTCT during the repo" & 
    "rting quarter"
        '
        'PregN_112
        '
        PregN_112.Anchor = System.Windows.Forms.AnchorStyles.None
        PregN_112.BackColor = System.Drawing.SystemColors.Window
        PregN_112.Location = New System.Drawing.Point(1811, 672)
        PregN_112.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PregN_112.Name = "PregN_112"
        PregN_112.Size = New System.Drawing.Size(57, 23)
        PregN_112.TabIndex = 7171
        PregN_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.BackColor = System.Drawing.SystemColors.ButtonFace
        TableLayoutPanel3.SetColumnSpan(Label100, 19)
        Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Label100.Location = New System.Drawing.Point(499, 659)
        Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(1302, 49)
        Label100.TabIndex = 292
        '
        'PregN_11
        '
        PregN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        PregN_11.BackColor = System.Drawing.SystemColors.Window
        PregN_11.Location = New System.Drawing.Point(1811, 122)
        PregN_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PregN_11.Name = "PregN_11"
        PregN_11.Size = New System.Drawing.Size(57, 23)
        PregN_11.TabIndex = 7017
        PregN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel11
        '
        TableLayoutPanel11.ColumnCount = 1
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel11.Controls.Add(PercentBase, 0, 0)
        TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel11.Location = New System.Drawing.Point(527, 452)
        TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TableLayoutPanel11.Name = "TableLayoutPanel11"
        TableLayoutPanel11.RowCount = 1
        TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel11.Size = New System.Drawing.Size(152, 29)
        TableLayoutPanel11.TabIndex = 6523
        '
        'PercentBase
        '
        PercentBase.Anchor = System.Windows.Forms.AnchorStyles.None
        PercentBase.BackColor = System.Drawing.SystemColors.Info
        PercentBase.Enabled = False
        PercentBase.Location = New System.Drawing.Point(38, 4)
        PercentBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PercentBase.Name = "PercentBase"
        PercentBase.Size = New System.Drawing.Size(75, 22)
        PercentBase.TabIndex = 6521
        PercentBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(593, 4)
        Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(114, 18)
        Label95.TabIndex = 13
        Label95.Text = "Followup Month"
        '
        'PregN_13
        '
        PregN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        PregN_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PregN_13.Location = New System.Drawing.Point(1811, 222)
        PregN_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PregN_13.Name = "PregN_13"
        PregN_13.ReadOnly = True
        PregN_13.Size = New System.Drawing.Size(57, 23)
        PregN_13.TabIndex = 6038
        PregN_13.TabStop = False
        PregN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_110
        '
        PregN_110.Anchor = System.Windows.Forms.AnchorStyles.None
        PregN_110.BackColor = System.Drawing.SystemColors.Window
        PregN_110.Location = New System.Drawing.Point(1811, 622)
        PregN_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PregN_110.Name = "PregN_110"
        PregN_110.Size = New System.Drawing.Size(57, 23)
        PregN_110.TabIndex = 7170
        PregN_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_16
        '
        PregN_16.Anchor = System.Windows.Forms.AnchorStyles.None
        PregN_16.BackColor = System.Drawing.SystemColors.Window
        PregN_16.Location = New System.Drawing.Point(1810, 372)
        PregN_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PregN_16.Name = "PregN_16"
        PregN_16.Size = New System.Drawing.Size(59, 23)
        PregN_16.TabIndex = 7085
        PregN_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_111
        '
        Total_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Total_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Total_111.Location = New System.Drawing.Point(499, 422)
        Total_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Total_111.Name = "Total_111"
        Total_111.ReadOnly = True
        Total_111.Size = New System.Drawing.Size(59, 23)
        Total_111.TabIndex = 6079
        Total_111.TabStop = False
        Total_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_111
        '
        TotalM_111.Anchor = System.Windows.Forms.AnchorStyles.None
        TotalM_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TotalM_111.Location = New System.Drawing.Point(568, 422)
        TotalM_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TotalM_111.Name = "TotalM_111"
        TotalM_111.ReadOnly = True
        TotalM_111.Size = New System.Drawing.Size(59, 23)
        TotalM_111.TabIndex = 6080
        TotalM_111.TabStop = False
        TotalM_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_111
        '
        MLT1N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        MLT1N_111.BackColor = System.Drawing.SystemColors.Window
        MLT1N_111.Location = New System.Drawing.Point(637, 422)
        MLT1N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        MLT1N_111.Name = "MLT1N_111"
        MLT1N_111.Size = New System.Drawing.Size(59, 23)
        MLT1N_111.TabIndex = 7086
        MLT1N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_111
        '
        M1to4N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        M1to4N_111.BackColor = System.Drawing.SystemColors.Window
        M1to4N_111.Location = New System.Drawing.Point(706, 422)
        M1to4N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        M1to4N_111.Name = "M1to4N_111"
        M1to4N_111.Size = New System.Drawing.Size(59, 23)
        M1to4N_111.TabIndex = 7087
        M1to4N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_111
        '
        M5to9N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        M5to9N_111.BackColor = System.Drawing.SystemColors.Window
        M5to9N_111.Location = New System.Drawing.Point(775, 422)
        M5to9N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        M5to9N_111.Name = "M5to9N_111"
        M5to9N_111.Size = New System.Drawing.Size(59, 23)
        M5to9N_111.TabIndex = 7088
        M5to9N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel4
        '
        TableLayoutPanel4.AutoSize = True
        TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        TableLayoutPanel4.ColumnCount = 5
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 467.0!))
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        TableLayoutPanel4.Controls.Add(TableLayoutPanel11, 2, 13)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel12, 3, 13)
        TableLayoutPanel4.Controls.Add(Label51, 0, 9)
        TableLayoutPanel4.Controls.Add(Label103, 0, 8)
        TableLayoutPanel4.Controls.Add(NumberCD4Followup_350, 3, 22)
        TableLayoutPanel4.Controls.Add(Label104, 0, 7)
        TableLayoutPanel4.Controls.Add(TIBase, 2, 2)
        TableLayoutPanel4.Controls.Add(Label107, 0, 6)
        TableLayoutPanel4.Controls.Add(Label106, 0, 2)
        TableLayoutPanel4.Controls.Add(Label108, 0, 4)
        TableLayoutPanel4.Controls.Add(Label105, 0, 1)
        TableLayoutPanel4.Controls.Add(Label109, 0, 3)
        TableLayoutPanel4.Controls.Add(NumberCD4Base_350, 3, 15)
        TableLayoutPanel4.Controls.Add(OriginCohortFollowup, 3, 1)
        TableLayoutPanel4.Controls.Add(OriginCohortBase, 2, 1)
        TableLayoutPanel4.Controls.Add(DiedFollowup, 3, 10)
        TableLayoutPanel4.Controls.Add(NumberCD4Followup, 2, 22)
        TableLayoutPanel4.Controls.Add(DiedBase, 2, 10)
        TableLayoutPanel4.Controls.Add(Origin1stlineBase, 2, 6)
        TableLayoutPanel4.Controls.Add(NumberCD4Base, 2, 15)
        TableLayoutPanel4.Controls.Add(TOBase, 2, 3)
        TableLayoutPanel4.Controls.Add(StoppedFollowup, 3, 9)
        TableLayoutPanel4.Controls.Add(StoppedBase, 2, 9)
        TableLayoutPanel4.Controls.Add(TOFollowup, 3, 3)
        TableLayoutPanel4.Controls.Add(NetCurrentFollowup, 3, 4)
        TableLayoutPanel4.Controls.Add(Origin1stlineFollowup, 3, 6)
        TableLayoutPanel4.Controls.Add(Label64, 1, 1)
        TableLayoutPanel4.Controls.Add(Label65, 1, 2)
        TableLayoutPanel4.Controls.Add(Label66, 1, 3)
        TableLayoutPanel4.Controls.Add(Label84, 1, 4)
        TableLayoutPanel4.Controls.Add(Label85, 1, 6)
        TableLayoutPanel4.Controls.Add(Label86, 1, 7)
        TableLayoutPanel4.Controls.Add(Label87, 1, 8)
        TableLayoutPanel4.Controls.Add(Label88, 1, 9)
        TableLayoutPanel4.Controls.Add(Label89, 1, 10)
        TableLayoutPanel4.Controls.Add(Label90, 1, 11)
        TableLayoutPanel4.Controls.Add(TIFollowup, 3, 2)
        TableLayoutPanel4.Controls.Add(Alternate1stlineBase, 2, 7)
        TableLayoutPanel4.Controls.Add(Alternate2ndlineBase, 2, 8)
        TableLayoutPanel4.Controls.Add(LTFBase, 2, 11)
        TableLayoutPanel4.Controls.Add(Label93, 1, 0)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel5, 2, 0)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel6, 3, 0)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel9, 1, 12)
        TableLayoutPanel4.Controls.Add(Label78, 2, 12)
        TableLayoutPanel4.Controls.Add(Label79, 1, 14)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel10, 1, 15)
        TableLayoutPanel4.Controls.Add(Label92, 1, 19)
        TableLayoutPanel4.Controls.Add(Label94, 1, 20)
        TableLayoutPanel4.Controls.Add(Alternate1stlineFollowup, 3, 7)
        TableLayoutPanel4.Controls.Add(Alternate2ndlineFollowup, 3, 8)
        TableLayoutPanel4.Controls.Add(LTFfollowup, 3, 11)
        TableLayoutPanel4.Controls.Add(WorkingBase, 2, 16)
        TableLayoutPanel4.Controls.Add(WorkingFollowup, 3, 16)
        TableLayoutPanel4.Controls.Add(AmbulatoryBase, 2, 17)
        TableLayoutPanel4.Controls.Add(AmbulatoryFollowup, 3, 17)
        TableLayoutPanel4.Controls.Add(BedriddenBase, 2, 18)
        TableLayoutPanel4.Controls.Add(BedriddenFollowup, 3, 18)
        TableLayoutPanel4.Controls.Add(Totalbase, 2, 19)
        TableLayoutPanel4.Controls.Add(TotalFollowup, 3, 19)
        TableLayoutPanel4.Controls.Add(ARVPickup, 3, 21)
        TableLayoutPanel4.Controls.Add(Label70, 1, 21)
        TableLayoutPanel4.Controls.Add(Label71, 2, 21)
        TableLayoutPanel4.Controls.Add(NetCurrentBase, 2, 4)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel1, 3, 14)
        TableLayoutPanel4.Controls.Add(TableLayoutPanel2, 2, 14)
        TableLayoutPanel4.Location = New System.Drawing.Point(3, 32)
        TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 23
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        TableLayoutPanel4.Size = New System.Drawing.Size(848, 786)
        TableLayoutPanel4.TabIndex = 11
        '
        'TableLayoutPanel12
        '
        TableLayoutPanel12.ColumnCount = 1
        TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel12.Controls.Add(PercentFollowup, 0, 0)
        TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel12.Location = New System.Drawing.Point(688, 452)
        TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TableLayoutPanel12.Name = "TableLayoutPanel12"
        TableLayoutPanel12.RowCount = 1
        TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel12.Size = New System.Drawing.Size(152, 29)
        TableLayoutPanel12.TabIndex = 6524
        '
        'PercentFollowup
        '
        PercentFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        PercentFollowup.BackColor = System.Drawing.SystemColors.Info
        PercentFollowup.Enabled = False
        PercentFollowup.Location = New System.Drawing.Point(38, 4)
        PercentFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        PercentFollowup.Name = "PercentFollowup"
        PercentFollowup.Size = New System.Drawing.Size(76, 22)
        PercentFollowup.TabIndex = 6522
        PercentFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Label51.Location = New System.Drawing.Point(1, 333)
        Label51.Margin = New System.Windows.Forms.Padding(0)
        Label51.Name = "Label51"
        TableLayoutPanel4.SetRowSpan(Label51, 14)
        Label51.Size = New System.Drawing.Size(53, 452)
        Label51.TabIndex = 25
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Label103.Location = New System.Drawing.Point(5, 301)
        Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(45, 31)
        Label103.TabIndex = 19
        Label103.Text = "J"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberCD4Followup_350
        '
        NumberCD4Followup_350.Anchor = System.Windows.Forms.AnchorStyles.None
        NumberCD4Followup_350.BackColor = System.Drawing.SystemColors.MenuHighlight
        NumberCD4Followup_350.Enabled = False
        NumberCD4Followup_350.Location = New System.Drawing.Point(725, 755)
        NumberCD4Followup_350.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        NumberCD4Followup_350.Name = "NumberCD4Followup_350"
        NumberCD4Followup_350.Size = New System.Drawing.Size(77, 22)
        NumberCD4Followup_350.TabIndex = 6526
        NumberCD4Followup_350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumberCD4Followup_350.Visible = False
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Label104.Location = New System.Drawing.Point(5, 269)
        Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(45, 31)
        Label104.TabIndex = 20
        Label104.Text = "I"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TIBase
        '
        TIBase.Anchor = System.Windows.Forms.AnchorStyles.None
        TIBase.Enabled = False
        TIBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TIBase.Location = New System.Drawing.Point(574, 136)
        TIBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TIBase.Name = "TIBase"
        TIBase.Size = New System.Drawing.Size(57, 23)
        TIBase.TabIndex = 6503
        TIBase.Text = "x"
        TIBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Label107.Location = New System.Drawing.Point(5, 237)
        Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(45, 31)
        Label107.TabIndex = 14
        Label107.Text = "H"
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Label106.Location = New System.Drawing.Point(5, 132)
        Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(45, 31)
        Label106.TabIndex = 16
        Label106.Text = "TI"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Label108.Location = New System.Drawing.Point(5, 196)
        Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(45, 37)
        Label108.TabIndex = 15
        Label108.Text = "N"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Label105.Location = New System.Drawing.Point(5, 100)
        Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(45, 31)
        Label105.TabIndex = 17
        Label105.Text = "G"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Label109.Location = New System.Drawing.Point(5, 164)
        Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(45, 31)
        Label109.TabIndex = 18
        Label109.Text = "TO"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberCD4Base_350
        '
        NumberCD4Base_350.Anchor = System.Windows.Forms.AnchorStyles.None
        NumberCD4Base_350.BackColor = System.Drawing.SystemColors.MenuHighlight
        NumberCD4Base_350.Enabled = False
        NumberCD4Base_350.Location = New System.Drawing.Point(731, 530)
        NumberCD4Base_350.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        NumberCD4Base_350.Name = "NumberCD4Base_350"
        NumberCD4Base_350.Size = New System.Drawing.Size(65, 22)
        NumberCD4Base_350.TabIndex = 6524
        NumberCD4Base_350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumberCD4Base_350.Visible = False
        '
        'OriginCohortFollowup
        '
        OriginCohortFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        OriginCohortFollowup.Enabled = False
        OriginCohortFollowup.Location = New System.Drawing.Point(735, 104)
        OriginCohortFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        OriginCohortFollowup.Name = "OriginCohortFollowup"
        OriginCohortFollowup.Size = New System.Drawing.Size(57, 22)
        OriginCohortFollowup.TabIndex = 6502
        OriginCohortFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OriginCohortBase
        '
        OriginCohortBase.Anchor = System.Windows.Forms.AnchorStyles.None
        OriginCohortBase.Location = New System.Drawing.Point(574, 104)
        OriginCohortBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        OriginCohortBase.Name = "OriginCohortBase"
        OriginCohortBase.Size = New System.Drawing.Size(57, 22)
        OriginCohortBase.TabIndex = 6501
        OriginCohortBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DiedFollowup
        '
        DiedFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        DiedFollowup.Location = New System.Drawing.Point(735, 369)
        DiedFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        DiedFollowup.Name = "DiedFollowup"
        DiedFollowup.Size = New System.Drawing.Size(57, 22)
        DiedFollowup.TabIndex = 6518
        DiedFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberCD4Followup
        '
        NumberCD4Followup.Anchor = System.Windows.Forms.AnchorStyles.None
        NumberCD4Followup.BackColor = System.Drawing.SystemColors.MenuHighlight
        NumberCD4Followup.Enabled = False
        NumberCD4Followup.Location = New System.Drawing.Point(564, 755)
        NumberCD4Followup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        NumberCD4Followup.Name = "NumberCD4Followup"
        NumberCD4Followup.Size = New System.Drawing.Size(77, 22)
        NumberCD4Followup.TabIndex = 6525
        NumberCD4Followup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumberCD4Followup.Visible = False
        '
        'DiedBase
        '
        DiedBase.Anchor = System.Windows.Forms.AnchorStyles.None
        DiedBase.Enabled = False
        DiedBase.Location = New System.Drawing.Point(574, 369)
        DiedBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        DiedBase.Name = "DiedBase"
        DiedBase.Size = New System.Drawing.Size(57, 22)
        DiedBase.TabIndex = 6517
        DiedBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Origin1stlineBase
        '
        Origin1stlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Origin1stlineBase.Enabled = False
        Origin1stlineBase.Location = New System.Drawing.Point(574, 241)
        Origin1stlineBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Origin1stlineBase.Name = "Origin1stlineBase"
        Origin1stlineBase.Size = New System.Drawing.Size(57, 22)
        Origin1stlineBase.TabIndex = 6509
        Origin1stlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberCD4Base
        '
        NumberCD4Base.Anchor = System.Windows.Forms.AnchorStyles.None
        NumberCD4Base.BackColor = System.Drawing.SystemColors.MenuHighlight
        NumberCD4Base.Enabled = False
        NumberCD4Base.Location = New System.Drawing.Point(570, 530)
        NumberCD4Base.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        NumberCD4Base.Name = "NumberCD4Base"
        NumberCD4Base.Size = New System.Drawing.Size(65, 22)
        NumberCD4Base.TabIndex = 6523
        NumberCD4Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumberCD4Base.Visible = False
        '
        'TOBase
        '
        TOBase.Anchor = System.Windows.Forms.AnchorStyles.None
        TOBase.Enabled = False
        TOBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TOBase.Location = New System.Drawing.Point(574, 168)
        TOBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TOBase.Name = "TOBase"
        TOBase.Size = New System.Drawing.Size(57, 23)
        TOBase.TabIndex = 6505
        TOBase.Text = "x"
        TOBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StoppedFollowup
        '
        StoppedFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        StoppedFollowup.Location = New System.Drawing.Point(735, 337)
        StoppedFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        StoppedFollowup.Name = "StoppedFollowup"
        StoppedFollowup.Size = New System.Drawing.Size(57, 22)
        StoppedFollowup.TabIndex = 6516
        StoppedFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StoppedBase
        '
        StoppedBase.Anchor = System.Windows.Forms.AnchorStyles.None
        StoppedBase.Enabled = False
        StoppedBase.Location = New System.Drawing.Point(574, 337)
        StoppedBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        StoppedBase.Name = "StoppedBase"
        StoppedBase.Size = New System.Drawing.Size(57, 22)
        StoppedBase.TabIndex = 6515
        StoppedBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TOFollowup
        '
        TOFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        TOFollowup.Location = New System.Drawing.Point(735, 168)
        TOFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TOFollowup.Name = "TOFollowup"
        TOFollowup.Size = New System.Drawing.Size(57, 22)
        TOFollowup.TabIndex = 6506
        TOFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetCurrentFollowup
        '
        NetCurrentFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        NetCurrentFollowup.Enabled = False
        NetCurrentFollowup.Location = New System.Drawing.Point(734, 203)
        NetCurrentFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        NetCurrentFollowup.Name = "NetCurrentFollowup"
        NetCurrentFollowup.Size = New System.Drawing.Size(59, 22)
        NetCurrentFollowup.TabIndex = 6508
        NetCurrentFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Origin1stlineFollowup
        '
        Origin1stlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Origin1stlineFollowup.Location = New System.Drawing.Point(734, 241)
        Origin1stlineFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Origin1stlineFollowup.Name = "Origin1stlineFollowup"
        Origin1stlineFollowup.Size = New System.Drawing.Size(59, 22)
        Origin1stlineFollowup.TabIndex = 6510
        Origin1stlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Label64.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label64.AutoSize = True
        Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label64.Location = New System.Drawing.Point(59, 100)
        Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(459, 31)
        Label64.TabIndex = 2
        Label64.Text = "Started on ART in this clinic-original cohort"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Label65.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label65.AutoSize = True
        Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label65.Location = New System.Drawing.Point(59, 132)
        Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(459, 31)
        Label65.TabIndex = 4
        Label65.Text = "Transfers in                    Add +"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Label66.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    End Sub

End Class
