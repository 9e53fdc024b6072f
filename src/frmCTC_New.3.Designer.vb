Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.M5to9_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_NewCare.Name = "M5to9_NewCare"
        Me.M5to9_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_NewCare.TabIndex = 9003
        Me.M5to9_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_NewCare
        '
        Me.M10to14_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NewCare.Location = New System.Drawing.Point(522, 155)
        Me.M10to14_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_NewCare.Name = "M10to14_NewCare"
        Me.M10to14_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_NewCare.TabIndex = 9004
        Me.M10to14_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(586, 35)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(55, 86)
        Me.Label97.TabIndex = 127
        Me.Label97.Text = "15-19 years"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M15to19_NewCare
        '
        Me.M15to19_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NewCare.Location = New System.Drawing.Point(587, 155)
        Me.M15to19_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_NewCare.Name = "M15to19_NewCare"
        Me.M15to19_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_NewCare.TabIndex = 9005
        Me.M15to19_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(651, 35)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(55, 86)
        Me.Label98.TabIndex = 129
        Me.Label98.Text = "20-24 year"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(716, 35)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(55, 86)
        Me.Label101.TabIndex = 130
        Me.Label101.Text = "25-49 years"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(781, 35)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(55, 86)
        Me.Label111.TabIndex = 131
        Me.Label111.Text = "50+ years"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FLT1_NewCare
        '
        Me.FLT1_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NewCare.Location = New System.Drawing.Point(862, 155)
        Me.FLT1_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_NewCare.Name = "FLT1_NewCare"
        Me.FLT1_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_NewCare.TabIndex = 9009
        Me.FLT1_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(861, 35)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(55, 86)
        Me.Label112.TabIndex = 248
        Me.Label112.Text = "<1 year"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Location = New System.Drawing.Point(926, 35)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(55, 86)
        Me.Label113.TabIndex = 249
        Me.Label113.Text = "1-4 years"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Location = New System.Drawing.Point(991, 35)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(55, 86)
        Me.Label114.TabIndex = 250
        Me.Label114.Text = "5-9 years"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Location = New System.Drawing.Point(1056, 35)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(55, 86)
        Me.Label115.TabIndex = 255
        Me.Label115.Text = "10-14 years"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M50Plus_110
        '
        Me.M50Plus_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_110.Location = New System.Drawing.Point(1121, 622)
        Me.M50Plus_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_110.Name = "M50Plus_110"
        Me.M50Plus_110.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_110.TabIndex = 7161
        Me.M50Plus_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(521, 35)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(55, 86)
        Me.Label96.TabIndex = 246
        Me.Label96.Text = "10-14 years"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FLT1N_110
        '
        Me.FLT1N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_110.Location = New System.Drawing.Point(1259, 622)
        Me.FLT1N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_110.Name = "FLT1N_110"
        Me.FLT1N_110.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_110.TabIndex = 7162
        Me.FLT1N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label83, 22)
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(1, 1211)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(1945, 28)
        Me.Label83.TabIndex = 242
        Me.Label83.Text = "ART FOLLOW UP: Persons ever on ART at this facility (incl TI on ART) who are not " &
    "currently on ART in this quarter (2.11-2.8)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F1to4N_110
        '
        Me.F1to4N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_110.Location = New System.Drawing.Point(1328, 622)
        Me.F1to4N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_110.Name = "F1to4N_110"
        Me.F1to4N_110.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_110.TabIndex = 7163
        Me.F1to4N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_110
        '
        Me.F5to9N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_110.Location = New System.Drawing.Point(1397, 622)
        Me.F5to9N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_110.Name = "F5to9N_110"
        Me.F5to9N_110.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_110.TabIndex = 7164
        Me.F5to9N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_110
        '
        Me.F50Plus_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_110.Location = New System.Drawing.Point(1742, 622)
        Me.F50Plus_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_110.Name = "F50Plus_110"
        Me.F50Plus_110.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_110.TabIndex = 7169
        Me.F50Plus_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_17
        '
        Me.TotalF_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_17.Location = New System.Drawing.Point(1190, 472)
        Me.TotalF_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_17.Name = "TotalF_17"
        Me.TotalF_17.ReadOnly = True
        Me.TotalF_17.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_17.TabIndex = 6098
        Me.TotalF_17.TabStop = False
        Me.TotalF_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_17
        '
        Me.FLT1N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_17.Location = New System.Drawing.Point(1259, 472)
        Me.FLT1N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_17.Name = "FLT1N_17"
        Me.FLT1N_17.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_17.TabIndex = 7111
        Me.FLT1N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_17
        '
        Me.F1to4N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_17.Location = New System.Drawing.Point(1328, 472)
        Me.F1to4N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_17.Name = "F1to4N_17"
        Me.F1to4N_17.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_17.TabIndex = 7112
        Me.F1to4N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_28
        '
        Me.TotalM_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_28.Location = New System.Drawing.Point(569, 1174)
        Me.TotalM_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_28.Name = "TotalM_28"
        Me.TotalM_28.ReadOnly = True
        Me.TotalM_28.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_28.TabIndex = 6237
        Me.TotalM_28.TabStop = False
        Me.TotalM_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_28
        '
        Me.MLT1N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MLT1N_28.Location = New System.Drawing.Point(638, 1174)
        Me.MLT1N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_28.Name = "MLT1N_28"
        Me.MLT1N_28.ReadOnly = True
        Me.MLT1N_28.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_28.TabIndex = 6238
        Me.MLT1N_28.TabStop = False
        Me.MLT1N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_28
        '
        Me.M1to4N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M1to4N_28.Location = New System.Drawing.Point(707, 1174)
        Me.M1to4N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_28.Name = "M1to4N_28"
        Me.M1to4N_28.ReadOnly = True
        Me.M1to4N_28.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_28.TabIndex = 6239
        Me.M1to4N_28.TabStop = False
        Me.M1to4N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_28
        '
        Me.M5to9N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M5to9N_28.Location = New System.Drawing.Point(776, 1174)
        Me.M5to9N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_28.Name = "M5to9N_28"
        Me.M5to9N_28.ReadOnly = True
        Me.M5to9N_28.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_28.TabIndex = 6240
        Me.M5to9N_28.TabStop = False
        Me.M5to9N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_28
        '
        Me.M50Plus_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M50Plus_28.Location = New System.Drawing.Point(1121, 1174)
        Me.M50Plus_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_28.Name = "M50Plus_28"
        Me.M50Plus_28.ReadOnly = True
        Me.M50Plus_28.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_28.TabIndex = 6241
        Me.M50Plus_28.TabStop = False
        Me.M50Plus_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_28
        '
        Me.TotalF_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_28.Location = New System.Drawing.Point(1190, 1174)
        Me.TotalF_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_28.Name = "TotalF_28"
        Me.TotalF_28.ReadOnly = True
        Me.TotalF_28.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_28.TabIndex = 6242
        Me.TotalF_28.TabStop = False
        Me.TotalF_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_28
        '
        Me.FLT1N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FLT1N_28.Location = New System.Drawing.Point(1259, 1174)
        Me.FLT1N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_28.Name = "FLT1N_28"
        Me.FLT1N_28.ReadOnly = True
        Me.FLT1N_28.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_28.TabIndex = 6243
        Me.FLT1N_28.TabStop = False
        Me.FLT1N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_28
        '
        Me.F1to4N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4N_28.Location = New System.Drawing.Point(1328, 1174)
        Me.F1to4N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_28.Name = "F1to4N_28"
        Me.F1to4N_28.ReadOnly = True
        Me.F1to4N_28.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_28.TabIndex = 6244
        Me.F1to4N_28.TabStop = False
        Me.F1to4N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(1121, 35)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(55, 86)
        Me.Label116.TabIndex = 251
        Me.Label116.Text = "15-19 years"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(6, 211)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(212, 60)
        Me.Label123.TabIndex = 257
        Me.Label123.Text = "Number of clients newly initiated on ART during the reporting period"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(6, 299)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(194, 60)
        Me.Label124.TabIndex = 258
        Me.Label124.Text = "Number of persons who received care during the reporting period"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_14
        '
        Me.Label_14.AutoSize = True
        Me.Label_14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_14.Location = New System.Drawing.Point(6, 387)
        Me.Label_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_14.Name = "Label_14"
        Me.Label_14.Size = New System.Drawing.Size(240, 80)
        Me.Label_14.TabIndex = 109
        Me.Label_14.Text = "Number of PLHIV who were screened for TB symptoms at the last clinical visit duri" &
    "ng the reporting period"
        Me.Label_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1_NewART
        '
        Me.MLT1_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NewART.Location = New System.Drawing.Point(327, 243)
        Me.MLT1_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_NewART.Name = "MLT1_NewART"
        Me.MLT1_NewART.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_NewART.TabIndex = 9017
        Me.MLT1_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NewART
        '
        Me.M1to4_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NewART.Location = New System.Drawing.Point(392, 243)
        Me.M1to4_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_NewART.Name = "M1to4_NewART"
        Me.M1to4_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_NewART.TabIndex = 9018
        Me.M1to4_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_NewART
        '
        Me.M5to9_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NewART.Location = New System.Drawing.Point(457, 243)
        Me.M5to9_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_NewART.Name = "M5to9_NewART"
        Me.M5to9_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_NewART.TabIndex = 9019
        Me.M5to9_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_NewART
        '
        Me.M20to24_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NewART.Location = New System.Drawing.Point(652, 243)
        Me.M20to24_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_NewART.Name = "M20to24_NewART"
        Me.M20to24_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_NewART.TabIndex = 9022
        Me.M20to24_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_NewART
        '
        Me.M25to49_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NewART.Location = New System.Drawing.Point(717, 243)
        Me.M25to49_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_NewART.Name = "M25to49_NewART"
        Me.M25to49_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_NewART.TabIndex = 9023
        Me.M25to49_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_NewART
        '
        Me.M50Plus_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NewART.Location = New System.Drawing.Point(782, 243)
        Me.M50Plus_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_NewART.Name = "M50Plus_NewART"
        Me.M50Plus_NewART.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_NewART.TabIndex = 9024
        Me.M50Plus_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_NewART
        '
        Me.FLT1_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NewART.Location = New System.Drawing.Point(862, 243)
        Me.FLT1_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_NewART.Name = "FLT1_NewART"
        Me.FLT1_NewART.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_NewART.TabIndex = 9025
        Me.FLT1_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_NewART
        '
        Me.F5to9_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NewART.Location = New System.Drawing.Point(992, 243)
        Me.F5to9_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_NewART.Name = "F5to9_NewART"
        Me.F5to9_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_NewART.TabIndex = 9027
        Me.F5to9_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_NewART
        '
        Me.F10to14_NewART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NewART.Location = New System.Drawing.Point(1057, 243)
        Me.F10to14_NewART.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_NewART.Name = "F10to14_NewART"
        Me.F10to14_NewART.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_NewART.TabIndex = 9028
        Me.F10to14_NewART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_28
        '
        Me.F5to9N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F5to9N_28.Location = New System.Drawing.Point(1397, 1174)
        Me.F5to9N_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_28.Name = "F5to9N_28"
        Me.F5to9N_28.ReadOnly = True
        Me.F5to9N_28.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_28.TabIndex = 6245
        Me.F5to9N_28.TabStop = False
        Me.F5to9N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_NewCare
        '
        Me.M50Plus_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NewCare.Location = New System.Drawing.Point(782, 155)
        Me.M50Plus_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_NewCare.Name = "M50Plus_NewCare"
        Me.M50Plus_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_NewCare.TabIndex = 9008
        Me.M50Plus_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_28
        '
        Me.F50Plus_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F50Plus_28.Location = New System.Drawing.Point(1742, 1174)
        Me.F50Plus_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_28.Name = "F50Plus_28"
        Me.F50Plus_28.ReadOnly = True
        Me.F50Plus_28.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_28.TabIndex = 6246
        Me.F50Plus_28.TabStop = False
        Me.F50Plus_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_17
        '
        Me.F5to9N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_17.Location = New System.Drawing.Point(1397, 472)
        Me.F5to9N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_17.Name = "F5to9N_17"
        Me.F5to9N_17.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_17.TabIndex = 7113
        Me.F5to9N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_17
        '
        Me.F50Plus_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_17.Location = New System.Drawing.Point(1742, 472)
        Me.F50Plus_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_17.Name = "F50Plus_17"
        Me.F50Plus_17.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_17.TabIndex = 7118
        Me.F50Plus_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_17
        '
        Me.M1to4N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_17.Location = New System.Drawing.Point(707, 472)
        Me.M1to4N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_17.Name = "M1to4N_17"
        Me.M1to4N_17.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_17.TabIndex = 7104
        Me.M1to4N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_17
        '
        Me.M5to9N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_17.Location = New System.Drawing.Point(776, 472)
        Me.M5to9N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_17.Name = "M5to9N_17"
        Me.M5to9N_17.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_17.TabIndex = 7105
        Me.M5to9N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_17
        '
        Me.M50Plus_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_17.Location = New System.Drawing.Point(1121, 472)
        Me.M50Plus_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_17.Name = "M50Plus_17"
        Me.M50Plus_17.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_17.TabIndex = 7110
        Me.M50Plus_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_16
        '
        Me.TotalM_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_16.Location = New System.Drawing.Point(569, 372)
        Me.TotalM_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalM_16.Name = "TotalM_16"
        Me.TotalM_16.ReadOnly = True
        Me.TotalM_16.Size = New System.Drawing.Size(57, 23)
        Me.TotalM_16.TabIndex = 6067
        Me.TotalM_16.TabStop = False
        Me.TotalM_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_16
        '
        Me.MLT1N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_16.Location = New System.Drawing.Point(638, 372)
        Me.MLT1N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1N_16.Name = "MLT1N_16"
        Me.MLT1N_16.Size = New System.Drawing.Size(57, 23)
        Me.MLT1N_16.TabIndex = 7069
        Me.MLT1N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_16
        '
        Me.M1to4N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_16.Location = New System.Drawing.Point(707, 372)
        Me.M1to4N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4N_16.Name = "M1to4N_16"
        Me.M1to4N_16.Size = New System.Drawing.Size(57, 23)
        Me.M1to4N_16.TabIndex = 7070
        Me.M1to4N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Blue
        Me.Label119.Location = New System.Drawing.Point(1316, 35)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 86)
        Me.Label119.TabIndex = 254
        Me.Label119.Text = "50+ years"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel14.SetColumnSpan(Me.Label120, 8)
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(857, 2)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(523, 31)
        Me.Label120.TabIndex = 3
        Me.Label120.Text = "Females"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel14.SetColumnSpan(Me.Label121, 8)
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(322, 2)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(518, 31)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "Males"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F15to19_NewCare
        '
        Me.F15to19_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NewCare.Location = New System.Drawing.Point(1122, 155)
        Me.F15to19_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_NewCare.Name = "F15to19_NewCare"
        Me.F15to19_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_NewCare.TabIndex = 9013
        Me.F15to19_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_16
        '
        Me.M5to9N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_16.Location = New System.Drawing.Point(776, 372)
        Me.M5to9N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9N_16.Name = "M5to9N_16"
        Me.M5to9N_16.Size = New System.Drawing.Size(57, 23)
        Me.M5to9N_16.TabIndex = 7071
        Me.M5to9N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_16
        '
        Me.M50Plus_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_16.Location = New System.Drawing.Point(1121, 372)
        Me.M50Plus_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_16.Name = "M50Plus_16"
        Me.M50Plus_16.Size = New System.Drawing.Size(57, 23)
        Me.M50Plus_16.TabIndex = 7076
        Me.M50Plus_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_24
        '
        Me.F50Plus_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_24.Location = New System.Drawing.Point(1742, 1074)
        Me.F50Plus_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_24.Name = "F50Plus_24"
        Me.F50Plus_24.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_24.TabIndex = 7259
        Me.F50Plus_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_25
        '
        Me.F5to9N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_25.Location = New System.Drawing.Point(1397, 1124)
        Me.F5to9N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_25.Name = "F5to9N_25"
        Me.F5to9N_25.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_25.TabIndex = 7272
        Me.F5to9N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(1186, 35)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(55, 86)
        Me.Label117.TabIndex = 252
        Me.Label117.Text = "20-24 year"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(1251, 35)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(55, 86)
        Me.Label118.TabIndex = 253
        Me.Label118.Text = "25-49 years"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F10to14_NewCare
        '
        Me.F10to14_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NewCare.Location = New System.Drawing.Point(1057, 155)
        Me.F10to14_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_NewCare.Name = "F10to14_NewCare"
        Me.F10to14_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_NewCare.TabIndex = 9012
        Me.F10to14_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_28
        '
        Me.Total_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_28.Location = New System.Drawing.Point(500, 1174)
        Me.Total_28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_28.Name = "Total_28"
        Me.Total_28.ReadOnly = True
        Me.Total_28.Size = New System.Drawing.Size(57, 23)
        Me.Total_28.TabIndex = 6236
        Me.Total_28.TabStop = False
        Me.Total_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_NewCare
        '
        Me.M20to24_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NewCare.Location = New System.Drawing.Point(652, 155)
        Me.M20to24_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_NewCare.Name = "M20to24_NewCare"
        Me.M20to24_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_NewCare.TabIndex = 9006
        Me.M20to24_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NewCare
        '
        Me.F20to24_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NewCare.Location = New System.Drawing.Point(1187, 155)
        Me.F20to24_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_NewCare.Name = "F20to24_NewCare"
        Me.F20to24_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_NewCare.TabIndex = 9014
        Me.F20to24_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NewCare
        '
        Me.F25to49_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NewCare.Location = New System.Drawing.Point(1252, 155)
        Me.F25to49_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_NewCare.Name = "F25to49_NewCare"
        Me.F25to49_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_NewCare.TabIndex = 9015
        Me.F25to49_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_25
        '
        Me.F1to4N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_25.Location = New System.Drawing.Point(1328, 1124)
        Me.F1to4N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_25.Name = "F1to4N_25"
        Me.F1to4N_25.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_25.TabIndex = 7271
        Me.F1to4N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_25
        '
        Me.F50Plus_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_25.Location = New System.Drawing.Point(1742, 1124)
        Me.F50Plus_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_25.Name = "F50Plus_25"
        Me.F50Plus_25.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_25.TabIndex = 7277
        Me.F50Plus_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_NewCare
        '
        Me.M25to49_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NewCare.Location = New System.Drawing.Point(717, 155)
        Me.M25to49_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_NewCare.Name = "M25to49_NewCare"
        Me.M25to49_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_NewCare.TabIndex = 9007
        Me.M25to49_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NewCare
        '
        Me.F50Plus_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NewCare.Location = New System.Drawing.Point(1319, 155)
        Me.F50Plus_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_NewCare.Name = "F50Plus_NewCare"
        Me.F50Plus_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_NewCare.TabIndex = 9016
        Me.F50Plus_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(6, 123)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(237, 60)
        Me.Label122.TabIndex = 256
        Me.Label122.Text = "Number of clients newly enrolled in clinical care during the reporting period"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F5to9N_24
        '
        Me.F5to9N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_24.Location = New System.Drawing.Point(1397, 1074)
        Me.F5to9N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_24.Name = "F5to9N_24"
        Me.F5to9N_24.Size = New System.Drawing.Size(57, 23)
        Me.F5to9N_24.TabIndex = 7254
        Me.F5to9N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_24
        '
        Me.F1to4N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_24.Location = New System.Drawing.Point(1328, 1074)
        Me.F1to4N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_24.Name = "F1to4N_24"
        Me.F1to4N_24.Size = New System.Drawing.Size(57, 23)
        Me.F1to4N_24.TabIndex = 7253
        Me.F1to4N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_16
        '
        Me.TotalF_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_16.Location = New System.Drawing.Point(1190, 372)
        Me.TotalF_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_16.Name = "TotalF_16"
        Me.TotalF_16.ReadOnly = True
        Me.TotalF_16.Size = New System.Drawing.Size(57, 23)
        Me.TotalF_16.TabIndex = 6072
        Me.TotalF_16.TabStop = False
        Me.TotalF_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_16
        '
        Me.FLT1N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_16.Location = New System.Drawing.Point(1258, 372)
        Me.FLT1N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_16.Name = "FLT1N_16"
        Me.FLT1N_16.Size = New System.Drawing.Size(59, 23)
        Me.FLT1N_16.TabIndex = 7077
        Me.FLT1N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_25
        '
        Me.FLT1N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_25.Location = New System.Drawing.Point(1259, 1124)
        Me.FLT1N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_25.Name = "FLT1N_25"
        Me.FLT1N_25.Size = New System.Drawing.Size(57, 23)
        Me.FLT1N_25.TabIndex = 7270
        Me.FLT1N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_NFood
        '
        Me.M5to9_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NFood.Location = New System.Drawing.Point(457, 771)
        Me.M5to9_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_NFood.Name = "M5to9_NFood"
        Me.M5to9_NFood.ReadOnly = True
        Me.M5to9_NFood.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_NFood.TabIndex = 9115
        Me.M5to9_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_NFood
        '
        Me.MLT1_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NFood.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NFood.Location = New System.Drawing.Point(327, 771)
        Me.MLT1_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_NFood.Name = "MLT1_NFood"
        Me.MLT1_NFood.ReadOnly = True
        Me.MLT1_NFood.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_NFood.TabIndex = 9113
        Me.MLT1_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_NFood
        '
        Me.Total_NFood.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NFood.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NFood.Location = New System.Drawing.Point(262, 771)
        Me.Total_NFood.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_NFood.Name = "Total_NFood"
        Me.Total_NFood.ReadOnly = True
        Me.Total_NFood.Size = New System.Drawing.Size(53, 22)
        Me.Total_NFood.TabIndex = 9131
        Me.Total_NFood.TabStop = False
        Me.Total_NFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_NManourished
        '
        Me.F50Plus_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F50Plus_NManourished.Location = New System.Drawing.Point(1319, 683)
        Me.F50Plus_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_NManourished.Name = "F50Plus_NManourished"
        Me.F50Plus_NManourished.ReadOnly = True
        Me.F50Plus_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F50Plus_NManourished.TabIndex = 9112
        Me.F50Plus_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49_NManourished
        '
        Me.F25to49_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F25to49_NManourished.Location = New System.Drawing.Point(1252, 683)
        Me.F25to49_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49_NManourished.Name = "F25to49_NManourished"
        Me.F25to49_NManourished.ReadOnly = True
        Me.F25to49_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F25to49_NManourished.TabIndex = 9111
        Me.F25to49_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24_NManourished
        '
        Me.F20to24_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F20to24_NManourished.Location = New System.Drawing.Point(1187, 683)
        Me.F20to24_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24_NManourished.Name = "F20to24_NManourished"
        Me.F20to24_NManourished.ReadOnly = True
        Me.F20to24_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F20to24_NManourished.TabIndex = 9110
        Me.F20to24_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19_NManourished
        '
        Me.F15to19_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F15to19_NManourished.Location = New System.Drawing.Point(1122, 683)
        Me.F15to19_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19_NManourished.Name = "F15to19_NManourished"
        Me.F15to19_NManourished.ReadOnly = True
        Me.F15to19_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F15to19_NManourished.TabIndex = 9109
        Me.F15to19_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14_NManourished
        '
        Me.F10to14_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F10to14_NManourished.Location = New System.Drawing.Point(1057, 683)
        Me.F10to14_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14_NManourished.Name = "F10to14_NManourished"
        Me.F10to14_NManourished.ReadOnly = True
        Me.F10to14_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F10to14_NManourished.TabIndex = 9108
        Me.F10to14_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_NManourished
        '
        Me.F5to9_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F5to9_NManourished.Location = New System.Drawing.Point(992, 683)
        Me.F5to9_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_NManourished.Name = "F5to9_NManourished"
        Me.F5to9_NManourished.ReadOnly = True
        Me.F5to9_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_NManourished.TabIndex = 9107
        Me.F5to9_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_NManourished
        '
        Me.F1to4_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.F1to4_NManourished.Location = New System.Drawing.Point(927, 683)
        Me.F1to4_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_NManourished.Name = "F1to4_NManourished"
        Me.F1to4_NManourished.ReadOnly = True
        Me.F1to4_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_NManourished.TabIndex = 9106
        Me.F1to4_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_NManourished
        '
        Me.FLT1_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FLT1_NManourished.Location = New System.Drawing.Point(862, 683)
        Me.FLT1_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1_NManourished.Name = "FLT1_NManourished"
        Me.FLT1_NManourished.ReadOnly = True
        Me.FLT1_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.FLT1_NManourished.TabIndex = 9105
        Me.FLT1_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_NManourished
        '
        Me.M50Plus_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M50Plus_NManourished.Location = New System.Drawing.Point(782, 683)
        Me.M50Plus_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_NManourished.Name = "M50Plus_NManourished"
        Me.M50Plus_NManourished.ReadOnly = True
        Me.M50Plus_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M50Plus_NManourished.TabIndex = 9104
        Me.M50Plus_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49_NManourished
        '
        Me.M25to49_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M25to49_NManourished.Location = New System.Drawing.Point(717, 683)
        Me.M25to49_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49_NManourished.Name = "M25to49_NManourished"
        Me.M25to49_NManourished.ReadOnly = True
        Me.M25to49_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M25to49_NManourished.TabIndex = 9103
        Me.M25to49_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24_NManourished
        '
        Me.M20to24_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M20to24_NManourished.Location = New System.Drawing.Point(652, 683)
        Me.M20to24_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24_NManourished.Name = "M20to24_NManourished"
        Me.M20to24_NManourished.ReadOnly = True
        Me.M20to24_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M20to24_NManourished.TabIndex = 9102
        Me.M20to24_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19_NManourished
        '
        Me.M15to19_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M15to19_NManourished.Location = New System.Drawing.Point(587, 683)
        Me.M15to19_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19_NManourished.Name = "M15to19_NManourished"
        Me.M15to19_NManourished.ReadOnly = True
        Me.M15to19_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M15to19_NManourished.TabIndex = 9101
        Me.M15to19_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14_NManourished
        '
        Me.M10to14_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M10to14_NManourished.Location = New System.Drawing.Point(522, 683)
        Me.M10to14_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14_NManourished.Name = "M10to14_NManourished"
        Me.M10to14_NManourished.ReadOnly = True
        Me.M10to14_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M10to14_NManourished.TabIndex = 9100
        Me.M10to14_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9_NManourished
        '
        Me.M5to9_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M5to9_NManourished.Location = New System.Drawing.Point(457, 683)
        Me.M5to9_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M5to9_NManourished.Name = "M5to9_NManourished"
        Me.M5to9_NManourished.ReadOnly = True
        Me.M5to9_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M5to9_NManourished.TabIndex = 9099
        Me.M5to9_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NManourished
        '
        Me.M1to4_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.M1to4_NManourished.Location = New System.Drawing.Point(392, 683)
        Me.M1to4_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_NManourished.Name = "M1to4_NManourished"
        Me.M1to4_NManourished.ReadOnly = True
        Me.M1to4_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_NManourished.TabIndex = 9098
        Me.M1to4_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_NManourished
        '
        Me.MLT1_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NManourished.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MLT1_NManourished.Location = New System.Drawing.Point(327, 683)
        Me.MLT1_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_NManourished.Name = "MLT1_NManourished"
        Me.MLT1_NManourished.ReadOnly = True
        Me.MLT1_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_NManourished.TabIndex = 9097
        Me.MLT1_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Total_NManourished
        '
        Me.Total_NManourished.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_NManourished.BackColor = System.Drawing.SystemColors.Info
        Me.Total_NManourished.Location = New System.Drawing.Point(262, 683)
        Me.Total_NManourished.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_NManourished.Name = "Total_NManourished"
        Me.Total_NManourished.ReadOnly = True
        Me.Total_NManourished.Size = New System.Drawing.Size(53, 22)
        Me.Total_NManourished.TabIndex = 9130
        Me.Total_NManourished.TabStop = False
        Me.Total_NManourished.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_NewCare
        '
        Me.F1to4_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_NewCare.Location = New System.Drawing.Point(927, 155)
        Me.F1to4_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4_NewCare.Name = "F1to4_NewCare"
        Me.F1to4_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F1to4_NewCare.TabIndex = 9010
        Me.F1to4_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9_NewCare
        '
        Me.F5to9_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9_NewCare.Location = New System.Drawing.Point(992, 155)
        Me.F5to9_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9_NewCare.Name = "F5to9_NewCare"
        Me.F5to9_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.F5to9_NewCare.TabIndex = 9011
        Me.F5to9_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_NewCare
        '
        Me.MLT1_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_NewCare.Location = New System.Drawing.Point(327, 155)
        Me.MLT1_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MLT1_NewCare.Name = "MLT1_NewCare"
        Me.MLT1_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.MLT1_NewCare.TabIndex = 9001
        Me.MLT1_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_NewCare
        '
        Me.M1to4_NewCare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_NewCare.Location = New System.Drawing.Point(392, 155)
        Me.M1to4_NewCare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M1to4_NewCare.Name = "M1to4_NewCare"
        Me.M1to4_NewCare.Size = New System.Drawing.Size(53, 22)
        Me.M1to4_NewCare.TabIndex = 9002
        Me.M1to4_NewCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(326, 35)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 86)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "<1 year"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(391, 35)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 86)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "1-4 years"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True

    End Sub
End Class
