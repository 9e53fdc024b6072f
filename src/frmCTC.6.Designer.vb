Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.TotalN_12.TabIndex = 6014
        Me.TotalN_12.TabStop = False
        Me.TotalN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_11
        '
        Me.F50Plus_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_11.Location = New System.Drawing.Point(1311, 98)
        Me.F50Plus_11.Name = "F50Plus_11"
        Me.F50Plus_11.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_11.TabIndex = 7016
        Me.F50Plus_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_11
        '
        Me.F1to4N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_11.Location = New System.Drawing.Point(999, 98)
        Me.F1to4N_11.Name = "F1to4N_11"
        Me.F1to4N_11.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_11.TabIndex = 7010
        Me.F1to4N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_11
        '
        Me.FLT1N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_11.Location = New System.Drawing.Point(947, 98)
        Me.FLT1N_11.Name = "FLT1N_11"
        Me.FLT1N_11.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_11.TabIndex = 7009
        Me.FLT1N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_12
        '
        Me.M1to4N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_12.Location = New System.Drawing.Point(531, 139)
        Me.M1to4N_12.Name = "M1to4N_12"
        Me.M1to4N_12.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_12.TabIndex = 7019
        Me.M1to4N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_12
        '
        Me.M50Plus_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_12.Location = New System.Drawing.Point(843, 139)
        Me.M50Plus_12.Name = "M50Plus_12"
        Me.M50Plus_12.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_12.TabIndex = 7025
        Me.M50Plus_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalMN_14
        '
        Me.TotalMN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_14.Location = New System.Drawing.Point(427, 221)
        Me.TotalMN_14.Name = "TotalMN_14"
        Me.TotalMN_14.ReadOnly = True
        Me.TotalMN_14.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_14.TabIndex = 6041
        Me.TotalMN_14.TabStop = False
        Me.TotalMN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_13
        '
        Me.M50Plus_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M50Plus_13.Location = New System.Drawing.Point(843, 180)
        Me.M50Plus_13.Name = "M50Plus_13"
        Me.M50Plus_13.ReadOnly = True
        Me.M50Plus_13.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_13.TabIndex = 6032
        Me.M50Plus_13.TabStop = False
        Me.M50Plus_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_14
        '
        Me.M50Plus_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_14.Location = New System.Drawing.Point(843, 221)
        Me.M50Plus_14.Name = "M50Plus_14"
        Me.M50Plus_14.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_14.TabIndex = 7042
        Me.M50Plus_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_14
        '
        Me.M1to4N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_14.Location = New System.Drawing.Point(531, 221)
        Me.M1to4N_14.Name = "M1to4N_14"
        Me.M1to4N_14.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_14.TabIndex = 7036
        Me.M1to4N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalMN_15
        '
        Me.TotalMN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_15.Location = New System.Drawing.Point(427, 262)
        Me.TotalMN_15.Name = "TotalMN_15"
        Me.TotalMN_15.ReadOnly = True
        Me.TotalMN_15.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_15.TabIndex = 6054
        Me.TotalMN_15.TabStop = False
        Me.TotalMN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label181.Location = New System.Drawing.Point(4, 89)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(364, 40)
        Me.Label181.TabIndex = 2
        Me.Label181.Text = "1.1 Cumulative number of persons ever enrolled in care at this facility at beginn" &
    "ing of the reporting quarter"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalFN_12
        '
        Me.TotalFN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFN_12.Location = New System.Drawing.Point(895, 139)
        Me.TotalFN_12.Name = "TotalFN_12"
        Me.TotalFN_12.ReadOnly = True
        Me.TotalFN_12.Size = New System.Drawing.Size(45, 22)
        Me.TotalFN_12.TabIndex = 6020
        Me.TotalFN_12.TabStop = False
        Me.TotalFN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Me.Label182.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label182.Location = New System.Drawing.Point(4, 130)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(364, 40)
        Me.Label182.TabIndex = 4
        Me.Label182.Text = "1.2 Number of persons NEWLY enrolled in HIV care at this facility during the repo" &
    "rting quarter (EXCLUDE TI)"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label183, 22)
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(4, 581)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(1457, 21)
        Me.Label183.TabIndex = 242
        Me.Label183.Text = "ART (Subset of HIV care)"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label184.Location = New System.Drawing.Point(4, 171)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(364, 40)
        Me.Label184.TabIndex = 5
        Me.Label184.Text = "1.3 Cummulative number of persons ever enrolled in care at this facility at the en" &
    "d of the reporting quarter"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalN_11
        '
        Me.TotalN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_11.Location = New System.Drawing.Point(375, 98)
        Me.TotalN_11.Name = "TotalN_11"
        Me.TotalN_11.ReadOnly = True
        Me.TotalN_11.Size = New System.Drawing.Size(45, 22)
        Me.TotalN_11.TabIndex = 6001
        Me.TotalN_11.TabStop = False
        Me.TotalN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalMN_11
        '
        Me.TotalMN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_11.Location = New System.Drawing.Point(427, 98)
        Me.TotalMN_11.Name = "TotalMN_11"
        Me.TotalMN_11.ReadOnly = True
        Me.TotalMN_11.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_11.TabIndex = 6002
        Me.TotalMN_11.TabStop = False
        Me.TotalMN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_11
        '
        Me.MLT1N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_11.Location = New System.Drawing.Point(479, 98)
        Me.MLT1N_11.Name = "MLT1N_11"
        Me.MLT1N_11.Size = New System.Drawing.Size(45, 22)
        Me.MLT1N_11.TabIndex = 7001
        Me.MLT1N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_11
        '
        Me.M50Plus_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_11.Location = New System.Drawing.Point(843, 98)
        Me.M50Plus_11.Name = "M50Plus_11"
        Me.M50Plus_11.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_11.TabIndex = 7008
        Me.M50Plus_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_11
        '
        Me.M1to4N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_11.Location = New System.Drawing.Point(531, 98)
        Me.M1to4N_11.Name = "M1to4N_11"
        Me.M1to4N_11.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_11.TabIndex = 7002
        Me.M1to4N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_11
        '
        Me.M5to9N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_11.Location = New System.Drawing.Point(583, 98)
        Me.M5to9N_11.Name = "M5to9N_11"
        Me.M5to9N_11.Size = New System.Drawing.Size(45, 22)
        Me.M5to9N_11.TabIndex = 7003
        Me.M5to9N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(372, 22)
        Me.Label185.Margin = New System.Windows.Forms.Padding(0)
        Me.Label185.Name = "Label185"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label185, 2)
        Me.Label185.Size = New System.Drawing.Size(51, 66)
        Me.Label185.TabIndex = 25
        Me.Label185.Text = "Total"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label186, 9)
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(427, 22)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(461, 25)
        Me.Label186.TabIndex = 0
        Me.Label186.Text = "Males"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label187, 11)
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(892, 22)
        Me.Label187.Margin = New System.Windows.Forms.Padding(0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(572, 25)
        Me.Label187.TabIndex = 3
        Me.Label187.Text = "Females"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(531, 48)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(45, 40)
        Me.Label188.TabIndex = 22
        Me.Label188.Text = "1-4 years"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(479, 48)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(45, 40)
        Me.Label189.TabIndex = 21
        Me.Label189.Text = "<1 year"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(427, 48)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(45, 40)
        Me.Label190.TabIndex = 125
        Me.Label190.Text = "Total"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(583, 48)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(45, 40)
        Me.Label191.TabIndex = 126
        Me.Label191.Text = "5-9 years"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(843, 48)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(45, 40)
        Me.Label192.TabIndex = 127
        Me.Label192.Text = "50+ years"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(895, 48)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(45, 40)
        Me.Label193.TabIndex = 128
        Me.Label193.Text = "Total"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(947, 48)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(45, 40)
        Me.Label194.TabIndex = 129
        Me.Label194.Text = "<1 year"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.ForeColor = System.Drawing.Color.Blue
        Me.Label199.Location = New System.Drawing.Point(1415, 624)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(45, 39)
        Me.Label199.TabIndex = 277
        Me.Label199.Text = "Breast Feeding"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Blue
        Me.Label200.Location = New System.Drawing.Point(999, 48)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(45, 40)
        Me.Label200.TabIndex = 130
        Me.Label200.Text = "1-4 years"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Blue
        Me.Label201.Location = New System.Drawing.Point(1051, 48)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(45, 40)
        Me.Label201.TabIndex = 131
        Me.Label201.Text = "5-9 years"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Blue
        Me.Label202.Location = New System.Drawing.Point(1311, 48)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(45, 40)
        Me.Label202.TabIndex = 132
        Me.Label202.Text = "50+ years"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Blue
        Me.Label203.Location = New System.Drawing.Point(1363, 48)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(45, 40)
        Me.Label203.TabIndex = 133
        Me.Label203.Text = "Pregnant women"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalFN_13
        '
        Me.TotalFN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFN_13.Location = New System.Drawing.Point(895, 180)
        Me.TotalFN_13.Name = "TotalFN_13"
        Me.TotalFN_13.ReadOnly = True
        Me.TotalFN_13.Size = New System.Drawing.Size(45, 22)
        Me.TotalFN_13.TabIndex = 6033
        Me.TotalFN_13.TabStop = False
        Me.TotalFN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_12
        '
        Me.FLT1N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_12.Location = New System.Drawing.Point(947, 139)
        Me.FLT1N_12.Name = "FLT1N_12"
        Me.FLT1N_12.Size = New System.Drawing.Size(45, 22)
        Me.FLT1N_12.TabIndex = 7026
        Me.FLT1N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_13
        '
        Me.FLT1N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FLT1N_13.Location = New System.Drawing.Point(947, 180)
        Me.FLT1N_13.Name = "FLT1N_13"
        Me.FLT1N_13.ReadOnly = True
        Me.FLT1N_13.Size = New System.Drawing.Size(45, 22)
        Me.FLT1N_13.TabIndex = 6034
        Me.FLT1N_13.TabStop = False
        Me.FLT1N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_12
        '
        Me.F5to9N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_12.Location = New System.Drawing.Point(1051, 139)
        Me.F5to9N_12.Name = "F5to9N_12"
        Me.F5to9N_12.Size = New System.Drawing.Size(45, 22)
        Me.F5to9N_12.TabIndex = 7028
        Me.F5to9N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label204.Location = New System.Drawing.Point(4, 212)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(364, 40)
        Me.Label204.TabIndex = 109
        Me.Label204.Text = "1.4 Number of persons who received care during the reporting quarter"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label205.Location = New System.Drawing.Point(4, 253)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(364, 40)
        Me.Label205.TabIndex = 134
        Me.Label205.Text = "1.5 Number of persons who received cotrimoxazole during the reporting quarter (su" &
    "bset of received care)"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label206.Location = New System.Drawing.Point(4, 294)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(364, 40)
        Me.Label206.TabIndex = 135
        Me.Label206.Text = "1.6 Number of persons screened for TB in the reporting quarter (subset of receive" &
    "d care)"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label207.Location = New System.Drawing.Point(4, 376)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(364, 40)
        Me.Label207.TabIndex = 138
        Me.Label207.Text = "1.7 Number of persons who started on TB treatment (Pre ART and ART) (subset of re" &
    "ceive care)"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label208.Location = New System.Drawing.Point(4, 417)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(364, 40)
        Me.Label208.TabIndex = 137
        Me.Label208.Text = "1.8 Number of HIV positive clinically malnourished persons identified during the q" &
    "uarter (subset of received care)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label209.Location = New System.Drawing.Point(4, 458)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(364, 40)
        Me.Label209.TabIndex = 136
        Me.Label209.Text = "1.9 Number of HIV positive clinically malnourished received therapeutic and/or sup" &
    "plementary food (subset of malnourished)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label210.Location = New System.Drawing.Point(4, 499)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(364, 40)
        Me.Label210.TabIndex = 139
        Me.Label210.Text = "1.10 Number medically eligible for ART but not yet started (subset of pre-ART)"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label211, 22)
        Me.Label211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(1, 1)
        Me.Label211.Margin = New System.Windows.Forms.Padding(0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(1463, 20)
        Me.Label211.TabIndex = 242
        Me.Label211.Text = "HIV CARE (Pre ART and ART)"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1N_12
        '
        Me.MLT1N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_12.Location = New System.Drawing.Point(479, 139)
        Me.MLT1N_12.Name = "MLT1N_12"
        Me.MLT1N_12.Size = New System.Drawing.Size(45, 22)
        Me.MLT1N_12.TabIndex = 7018
        Me.MLT1N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalMN_12
        '
        Me.TotalMN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_12.Location = New System.Drawing.Point(427, 139)
        Me.TotalMN_12.Name = "TotalMN_12"
        Me.TotalMN_12.ReadOnly = True
        Me.TotalMN_12.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_12.TabIndex = 6015
        Me.TotalMN_12.TabStop = False
        Me.TotalMN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_12
        '
        Me.M5to9N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_12.Location = New System.Drawing.Point(583, 139)
        Me.M5to9N_12.Name = "M5to9N_12"
        Me.M5to9N_12.Size = New System.Drawing.Size(45, 22)
        Me.M5to9N_12.TabIndex = 7020
        Me.M5to9N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_13
        '
        Me.M1to4N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M1to4N_13.Location = New System.Drawing.Point(531, 180)
        Me.M1to4N_13.Name = "M1to4N_13"
        Me.M1to4N_13.ReadOnly = True
        Me.M1to4N_13.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_13.TabIndex = 6030
        Me.M1to4N_13.TabStop = False
        Me.M1to4N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalN_16
        '
        Me.TotalN_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_16.Location = New System.Drawing.Point(375, 303)
        Me.TotalN_16.Name = "TotalN_16"
        Me.TotalN_16.ReadOnly = True
        Me.TotalN_16.Size = New System.Drawing.Size(45, 22)
        Me.TotalN_16.TabIndex = 6066
        Me.TotalN_16.TabStop = False
        Me.TotalN_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalFN_11
        '
        Me.TotalFN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFN_11.Location = New System.Drawing.Point(895, 98)
        Me.TotalFN_11.Name = "TotalFN_11"
        Me.TotalFN_11.ReadOnly = True
        Me.TotalFN_11.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_11.TabIndex = 6007
        Me.TotalFN_11.TabStop = False
        Me.TotalFN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalN_17
        '
        Me.TotalN_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_17.Location = New System.Drawing.Point(375, 385)
        Me.TotalN_17.Name = "TotalN_17"
        Me.TotalN_17.ReadOnly = True
        Me.TotalN_17.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_17.TabIndex = 6092
        Me.TotalN_17.TabStop = False
        Me.TotalN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalFN_19
        '
        Me.TotalFN_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFN_19.Location = New System.Drawing.Point(895, 467)
        Me.TotalFN_19.Name = "TotalFN_19"
        Me.TotalFN_19.ReadOnly = True
        Me.TotalFN_19.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_19.TabIndex = 6124
        Me.TotalFN_19.TabStop = False
        Me.TotalFN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalN_110
        '
        Me.TotalN_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_110.Location = New System.Drawing.Point(375, 508)
        Me.TotalN_110.Name = "TotalN_110"
        Me.TotalN_110.ReadOnly = True
        Me.TotalN_110.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_110.TabIndex = 6131
        Me.TotalN_110.TabStop = False
        Me.TotalN_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_12
        '
        Me.F1to4N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_12.Location = New System.Drawing.Point(999, 139)
        Me.F1to4N_12.Name = "F1to4N_12"
        Me.F1to4N_12.Size = New System.Drawing.Size(45, 22)
        Me.F1to4N_12.TabIndex = 7027
        Me.F1to4N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label212.Location = New System.Drawing.Point(1, 22)
        Me.Label212.Margin = New System.Windows.Forms.Padding(0)
        Me.Label212.Name = "Label212"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label212, 2)
        Me.Label212.Size = New System.Drawing.Size(370, 66)
        Me.Label212.TabIndex = 245
        '
        'TotalMN_17
        '
        Me.TotalMN_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_17.Location = New System.Drawing.Point(427, 385)
        Me.TotalMN_17.Name = "TotalMN_17"
        Me.TotalMN_17.ReadOnly = True
        Me.TotalMN_17.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_17.TabIndex = 6093
        Me.TotalMN_17.TabStop = False
        Me.TotalMN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_17
        '
        Me.MLT1N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_17.Location = New System.Drawing.Point(479, 385)
        Me.MLT1N_17.Name = "MLT1N_17"
        Me.MLT1N_17.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_17.TabIndex = 7103
        Me.MLT1N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(4, 540)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(364, 40)
        Me.Label213.TabIndex = 290
        Me.Label213.Text = "1.12 Number of Pregnant Women initiated ARV prophylaxis for PMTCT during the repo" &
    "rting quarter"
        '
        'PregN_112
        '
        Me.PregN_112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_112.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_112.Location = New System.Drawing.Point(1363, 549)
        Me.PregN_112.Name = "PregN_112"
        Me.PregN_112.Size = New System.Drawing.Size(44, 22)
        Me.PregN_112.TabIndex = 7171
        Me.PregN_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label214, 19)
        Me.Label214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label214.Location = New System.Drawing.Point(375, 540)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(981, 40)
        Me.Label214.TabIndex = 292
        '
        'PregN_11
        '
        Me.PregN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_11.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_11.Location = New System.Drawing.Point(1363, 98)
        Me.PregN_11.Name = "PregN_11"
        Me.PregN_11.Size = New System.Drawing.Size(44, 22)
        Me.PregN_11.TabIndex = 7017
        Me.PregN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_13
        '
        Me.PregN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PregN_13.Location = New System.Drawing.Point(1363, 180)
        Me.PregN_13.Name = "PregN_13"
        Me.PregN_13.ReadOnly = True
        Me.PregN_13.Size = New System.Drawing.Size(44, 22)
        Me.PregN_13.TabIndex = 6038
        Me.PregN_13.TabStop = False
        Me.PregN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_110
        '
        Me.PregN_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_110.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_110.Location = New System.Drawing.Point(1363, 508)
        Me.PregN_110.Name = "PregN_110"
        Me.PregN_110.Size = New System.Drawing.Size(44, 22)
        Me.PregN_110.TabIndex = 7170
        Me.PregN_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_16
        '
        Me.PregN_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_16.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_16.Location = New System.Drawing.Point(1363, 303)
        Me.PregN_16.Name = "PregN_16"
        Me.PregN_16.Size = New System.Drawing.Size(45, 22)
        Me.PregN_16.TabIndex = 7085
        Me.PregN_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalN_111
        '
        Me.TotalN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_111.Location = New System.Drawing.Point(375, 344)
        Me.TotalN_111.Name = "TotalN_111"
        Me.TotalN_111.ReadOnly = True
        Me.TotalN_111.Size = New System.Drawing.Size(45, 22)
        Me.TotalN_111.TabIndex = 6079
        Me.TotalN_111.TabStop = False
        Me.TotalN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalMN_111
        '
        Me.TotalMN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalMN_111.Location = New System.Drawing.Point(427, 344)
        Me.TotalMN_111.Name = "TotalMN_111"
        Me.TotalMN_111.ReadOnly = True
        Me.TotalMN_111.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_111.TabIndex = 6080
        Me.TotalMN_111.TabStop = False
        Me.TotalMN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1N_111
        '
        Me.MLT1N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_111.BackColor = System.Drawing.SystemColors.Window
        Me.MLT1N_111.Location = New System.Drawing.Point(479, 344)
        Me.MLT1N_111.Name = "MLT1N_111"
        Me.MLT1N_111.Size = New System.Drawing.Size(45, 22)
        Me.MLT1N_111.TabIndex = 7086
        Me.MLT1N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4N_111
        '
        Me.M1to4N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_111.BackColor = System.Drawing.SystemColors.Window
        Me.M1to4N_111.Location = New System.Drawing.Point(531, 344)
        Me.M1to4N_111.Name = "M1to4N_111"
        Me.M1to4N_111.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_111.TabIndex = 7087
        Me.M1to4N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to9N_111
        '
        Me.M5to9N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_111.BackColor = System.Drawing.SystemColors.Window
        Me.M5to9N_111.Location = New System.Drawing.Point(583, 344)
        Me.M5to9N_111.Name = "M5to9N_111"
        Me.M5to9N_111.Size = New System.Drawing.Size(45, 22)
        Me.M5to9N_111.TabIndex = 7088
        Me.M5to9N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_111
        '
        Me.M50Plus_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_111.BackColor = System.Drawing.SystemColors.Window
        Me.M50Plus_111.Location = New System.Drawing.Point(843, 344)
        Me.M50Plus_111.Name = "M50Plus_111"
        Me.M50Plus_111.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_111.TabIndex = 7093
        Me.M50Plus_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalFN_111
        '
        Me.TotalFN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFN_111.Location = New System.Drawing.Point(895, 344)
        Me.TotalFN_111.Name = "TotalFN_111"
        Me.TotalFN_111.ReadOnly = True
        Me.TotalFN_111.Size = New System.Drawing.Size(45, 22)
        Me.TotalFN_111.TabIndex = 6085
        Me.TotalFN_111.TabStop = False
        Me.TotalFN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_111
        '
        Me.FLT1N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_111.BackColor = System.Drawing.SystemColors.Window
        Me.FLT1N_111.Location = New System.Drawing.Point(947, 344)
        Me.FLT1N_111.Name = "FLT1N_111"
        Me.FLT1N_111.Size = New System.Drawing.Size(45, 22)
        Me.FLT1N_111.TabIndex = 7094
        Me.FLT1N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_111
        '
        Me.F1to4N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_111.BackColor = System.Drawing.SystemColors.Window
        Me.F1to4N_111.Location = New System.Drawing.Point(999, 344)
        Me.F1to4N_111.Name = "F1to4N_111"
        Me.F1to4N_111.Size = New System.Drawing.Size(45, 22)
        Me.F1to4N_111.TabIndex = 7095
        Me.F1to4N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_111
        '
        Me.F5to9N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_111.BackColor = System.Drawing.SystemColors.Window
        Me.F5to9N_111.Location = New System.Drawing.Point(1051, 344)
        Me.F5to9N_111.Name = "F5to9N_111"
        Me.F5to9N_111.Size = New System.Drawing.Size(45, 22)
        Me.F5to9N_111.TabIndex = 7096
        Me.F5to9N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_111
        '
        Me.F50Plus_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_111.BackColor = System.Drawing.SystemColors.Window
        Me.F50Plus_111.Location = New System.Drawing.Point(1311, 344)
        Me.F50Plus_111.Name = "F50Plus_111"
        Me.F50Plus_111.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_111.TabIndex = 7101
        Me.F50Plus_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_17
        '
        Me.PregN_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_17.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_17.Location = New System.Drawing.Point(1363, 385)
        Me.PregN_17.Name = "PregN_17"
        Me.PregN_17.Size = New System.Drawing.Size(44, 22)
        Me.PregN_17.TabIndex = 7119
        Me.PregN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_111
        '
        Me.PregN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_111.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_111.Location = New System.Drawing.Point(1363, 344)
        Me.PregN_111.Name = "PregN_111"
        Me.PregN_111.Size = New System.Drawing.Size(44, 22)
        Me.PregN_111.TabIndex = 7102
        Me.PregN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(4, 335)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(364, 40)
        Me.Label215.TabIndex = 293
        Me.Label215.Text = "1.11 Number of persons who started on Isoniazid Preventive Therapy (IPT) during t" &
    "he reporting quarter (Pre ART and ART) (subset of received care)"
        '
        'BFeedN_11
        '
        Me.BFeedN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_11.Location = New System.Drawing.Point(1416, 98)
        Me.BFeedN_11.Name = "BFeedN_11"
        Me.BFeedN_11.ReadOnly = True
        Me.BFeedN_11.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_11.TabIndex = 6013
        Me.BFeedN_11.TabStop = False
        Me.BFeedN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_11.Visible = False
        '
        'BFeedN_12
        '
        Me.BFeedN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_12.Location = New System.Drawing.Point(1416, 139)
        Me.BFeedN_12.Name = "BFeedN_12"
        Me.BFeedN_12.ReadOnly = True
        Me.BFeedN_12.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_12.TabIndex = 6026
        Me.BFeedN_12.TabStop = False
        Me.BFeedN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_12.Visible = False
        '
        'BFeedN_13
        '
        Me.BFeedN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeedN_13.Location = New System.Drawing.Point(1416, 180)
        Me.BFeedN_13.Name = "BFeedN_13"
        Me.BFeedN_13.ReadOnly = True
        Me.BFeedN_13.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_13.TabIndex = 6039
        Me.BFeedN_13.TabStop = False
        Me.BFeedN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_13.Visible = False
        '
        'BFeedN_14
        '
        Me.BFeedN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_14.Location = New System.Drawing.Point(1416, 221)
        Me.BFeedN_14.Name = "BFeedN_14"
        Me.BFeedN_14.ReadOnly = True
        Me.BFeedN_14.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_14.TabIndex = 6052
        Me.BFeedN_14.TabStop = False
        Me.BFeedN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_14.Visible = False
        '
        'BFeedN_15
        '
        Me.BFeedN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_15.Location = New System.Drawing.Point(1416, 262)
        Me.BFeedN_15.Name = "BFeedN_15"
        Me.BFeedN_15.ReadOnly = True
        Me.BFeedN_15.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_15.TabIndex = 6065
        Me.BFeedN_15.TabStop = False
        Me.BFeedN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_15.Visible = False
        '
        'BFeedN_16
        '
        Me.BFeedN_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_16.Location = New System.Drawing.Point(1416, 303)
        Me.BFeedN_16.Name = "BFeedN_16"
        Me.BFeedN_16.ReadOnly = True
        Me.BFeedN_16.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_16.TabIndex = 6078
        Me.BFeedN_16.TabStop = False
        Me.BFeedN_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_16.Visible = False
        '
        'BFeedN_111
        '
        Me.BFeedN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_111.Location = New System.Drawing.Point(1416, 344)
        Me.BFeedN_111.Name = "BFeedN_111"
        Me.BFeedN_111.ReadOnly = True
        Me.BFeedN_111.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_111.TabIndex = 6091
        Me.BFeedN_111.TabStop = False
        Me.BFeedN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_111.Visible = False
        '
        'BFeedN_17
        '
        Me.BFeedN_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_17.Location = New System.Drawing.Point(1416, 385)
        Me.BFeedN_17.Name = "BFeedN_17"
        Me.BFeedN_17.ReadOnly = True
        Me.BFeedN_17.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_17.TabIndex = 6104
        Me.BFeedN_17.TabStop = False
        Me.BFeedN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_17.Visible = False
        '
        'BFeedN_18
        '
        Me.BFeedN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_18.Location = New System.Drawing.Point(1416, 426)
        Me.BFeedN_18.Name = "BFeedN_18"
        Me.BFeedN_18.ReadOnly = True
        Me.BFeedN_18.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_18.TabIndex = 6117
        Me.BFeedN_18.TabStop = False
        Me.BFeedN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_18.Visible = False
        '
        'BFeedN_19
        '
        Me.BFeedN_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_19.Location = New System.Drawing.Point(1416, 467)
        Me.BFeedN_19.Name = "BFeedN_19"
        Me.BFeedN_19.ReadOnly = True
        Me.BFeedN_19.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_19.TabIndex = 6130
        Me.BFeedN_19.TabStop = False
        Me.BFeedN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_19.Visible = False
        '
        'BFeedN_110
        '
        Me.BFeedN_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_110.Location = New System.Drawing.Point(1416, 508)
        Me.BFeedN_110.Name = "BFeedN_110"
        Me.BFeedN_110.ReadOnly = True
        Me.BFeedN_110.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_110.TabIndex = 6143
        Me.BFeedN_110.TabStop = False
        Me.BFeedN_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_110.Visible = False
        '
        'BFeedN_21
        '
        Me.BFeedN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_21.Location = New System.Drawing.Point(1416, 673)
        Me.BFeedN_21.Name = "BFeedN_21"
        Me.BFeedN_21.ReadOnly = True
        Me.BFeedN_21.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_21.TabIndex = 7189
        Me.BFeedN_21.TabStop = False
        Me.BFeedN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_21.Visible = False
        '
        'BFeedN_23
        '
        Me.BFeedN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeedN_23.Location = New System.Drawing.Point(1416, 755)
        Me.BFeedN_23.Name = "BFeedN_23"
        Me.BFeedN_23.ReadOnly = True
        Me.BFeedN_23.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_23.TabIndex = 6183
        Me.BFeedN_23.TabStop = False
        Me.BFeedN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_23.Visible = False
        '
        'BFeedN_210
        '
        Me.BFeedN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_210.Location = New System.Drawing.Point(1416, 796)
        Me.BFeedN_210.Name = "BFeedN_210"
        Me.BFeedN_210.ReadOnly = True
        Me.BFeedN_210.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_210.TabIndex = 7225
        Me.BFeedN_210.TabStop = False
        Me.BFeedN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_210.Visible = False
        '
        'BFeedN_211
        '
        Me.BFeedN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_211.Location = New System.Drawing.Point(1416, 837)
        Me.BFeedN_211.Name = "BFeedN_211"
        Me.BFeedN_211.ReadOnly = True
        Me.BFeedN_211.Size = New System.Drawing.Size(44, 22)
        Me.BFeedN_211.TabIndex = 7243
        Me.BFeedN_211.TabStop = False
        Me.BFeedN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_211.Visible = False
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Location = New System.Drawing.Point(1, 603)
        Me.Label216.Margin = New System.Windows.Forms.Padding(0)
        Me.Label216.Name = "Label216"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label216, 2)
        Me.Label216.Size = New System.Drawing.Size(370, 60)
        Me.Label216.TabIndex = 294
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label217.Location = New System.Drawing.Point(1, 1180)
        Me.Label217.Margin = New System.Windows.Forms.Padding(0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(370, 40)
        Me.Label217.TabIndex = 134
        Me.Label217.Text = "Total"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalN_30
        '
        Me.TotalN_30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalN_30.Location = New System.Drawing.Point(375, 1189)
        Me.TotalN_30.Name = "TotalN_30"
        Me.TotalN_30.ReadOnly = True
        Me.TotalN_30.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_30.TabIndex = 6253
        Me.TotalN_30.TabStop = False
        Me.TotalN_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label218, 13)
        Me.Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label218.Location = New System.Drawing.Point(424, 1016)
        Me.Label218.Margin = New System.Windows.Forms.Padding(0)
        Me.Label218.Name = "Label218"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label218, 5)
        Me.Label218.Size = New System.Drawing.Size(675, 204)
        Me.Label218.TabIndex = 295
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label219.ForeColor = System.Drawing.Color.Blue
        Me.Label219.Location = New System.Drawing.Point(635, 48)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(45, 40)
        Me.Label219.TabIndex = 6254
        Me.Label219.Text = "10-14 years"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label220.ForeColor = System.Drawing.Color.Blue
        Me.Label220.Location = New System.Drawing.Point(687, 48)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(45, 40)
        Me.Label220.TabIndex = 6255
        Me.Label220.Text = "15-19 years"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label221.ForeColor = System.Drawing.Color.Blue
        Me.Label221.Location = New System.Drawing.Point(739, 48)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(45, 40)
        Me.Label221.TabIndex = 6256
        Me.Label221.Text = "20-24 years"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label222.ForeColor = System.Drawing.Color.Blue
        Me.Label222.Location = New System.Drawing.Point(791, 48)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(45, 40)
        Me.Label222.TabIndex = 6257
        Me.Label222.Text = "25-49 years"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label223.ForeColor = System.Drawing.Color.Blue
        Me.Label223.Location = New System.Drawing.Point(1103, 48)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(45, 40)
        Me.Label223.TabIndex = 6258
        Me.Label223.Text = "10-14 years"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label224.ForeColor = System.Drawing.Color.Blue
        Me.Label224.Location = New System.Drawing.Point(1155, 48)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(45, 40)
        Me.Label224.TabIndex = 6259
        Me.Label224.Text = "15-19 years"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label225.ForeColor = System.Drawing.Color.Blue
        Me.Label225.Location = New System.Drawing.Point(1207, 48)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(45, 40)
        Me.Label225.TabIndex = 6260
        Me.Label225.Text = "20-24 years"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label226.ForeColor = System.Drawing.Color.Blue
        Me.Label226.Location = New System.Drawing.Point(1259, 48)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(45, 40)
        Me.Label226.TabIndex = 6261
        Me.Label226.Text = "25-49 years"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M10to14N_23
        '
        Me.M10to14N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M10to14N_23.Location = New System.Drawing.Point(635, 755)
        Me.M10to14N_23.Name = "M10to14N_23"
        Me.M10to14N_23.ReadOnly = True
        Me.M10to14N_23.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_23.TabIndex = 6367
        Me.M10to14N_23.TabStop = False
        Me.M10to14N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_23
        '
        Me.M15to19N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M15to19N_23.Location = New System.Drawing.Point(687, 755)
        Me.M15to19N_23.Name = "M15to19N_23"
        Me.M15to19N_23.ReadOnly = True
        Me.M15to19N_23.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_23.TabIndex = 6368
        Me.M15to19N_23.TabStop = False
        Me.M15to19N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_23
        '
        Me.M20to24N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M20to24N_23.Location = New System.Drawing.Point(739, 755)
        Me.M20to24N_23.Name = "M20to24N_23"
        Me.M20to24N_23.ReadOnly = True
        Me.M20to24N_23.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_23.TabIndex = 6369
        Me.M20to24N_23.TabStop = False
        Me.M20to24N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_22
        '
        Me.M10to14N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_22.Location = New System.Drawing.Point(635, 714)
        Me.M10to14N_22.Name = "M10to14N_22"
        Me.M10to14N_22.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_22.TabIndex = 7193
        Me.M10to14N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_22
        '
        Me.M15to19N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_22.Location = New System.Drawing.Point(687, 714)
        Me.M15to19N_22.Name = "M15to19N_22"
        Me.M15to19N_22.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_22.TabIndex = 7194
        Me.M15to19N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_22
        '
        Me.M20to24N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_22.Location = New System.Drawing.Point(739, 714)
        Me.M20to24N_22.Name = "M20to24N_22"
        Me.M20to24N_22.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_22.TabIndex = 7195
        Me.M20to24N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub
End Class
