Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.F10to14N_25.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_25.TabIndex = 7273
        Me.F10to14N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_25
        '
        Me.M25to49N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_25.Location = New System.Drawing.Point(1051, 1124)
        Me.M25to49N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_25.Name = "M25to49N_25"
        Me.M25to49N_25.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_25.TabIndex = 7268
        Me.M25to49N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_25
        '
        Me.M20to24N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_25.Location = New System.Drawing.Point(982, 1124)
        Me.M20to24N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_25.Name = "M20to24N_25"
        Me.M20to24N_25.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_25.TabIndex = 7267
        Me.M20to24N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_25
        '
        Me.M15to19N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_25.Location = New System.Drawing.Point(913, 1124)
        Me.M15to19N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_25.Name = "M15to19N_25"
        Me.M15to19N_25.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_25.TabIndex = 7266
        Me.M15to19N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_25
        '
        Me.M10to14N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_25.Location = New System.Drawing.Point(844, 1124)
        Me.M10to14N_25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_25.Name = "M10to14N_25"
        Me.M10to14N_25.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_25.TabIndex = 7265
        Me.M10to14N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_24
        '
        Me.F25to49N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_24.Location = New System.Drawing.Point(1672, 1074)
        Me.F25to49N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_24.Name = "F25to49N_24"
        Me.F25to49N_24.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_24.TabIndex = 7258
        Me.F25to49N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_24
        '
        Me.F20to24N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_24.Location = New System.Drawing.Point(1603, 1074)
        Me.F20to24N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_24.Name = "F20to24N_24"
        Me.F20to24N_24.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_24.TabIndex = 7257
        Me.F20to24N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_24
        '
        Me.F15to19N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_24.Location = New System.Drawing.Point(1534, 1074)
        Me.F15to19N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_24.Name = "F15to19N_24"
        Me.F15to19N_24.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_24.TabIndex = 7256
        Me.F15to19N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_24
        '
        Me.F10to14N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_24.Location = New System.Drawing.Point(1465, 1074)
        Me.F10to14N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_24.Name = "F10to14N_24"
        Me.F10to14N_24.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_24.TabIndex = 7255
        Me.F10to14N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_24
        '
        Me.M25to49N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_24.Location = New System.Drawing.Point(1051, 1074)
        Me.M25to49N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_24.Name = "M25to49N_24"
        Me.M25to49N_24.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_24.TabIndex = 7250
        Me.M25to49N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_24
        '
        Me.M20to24N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_24.Location = New System.Drawing.Point(982, 1074)
        Me.M20to24N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_24.Name = "M20to24N_24"
        Me.M20to24N_24.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_24.TabIndex = 7249
        Me.M20to24N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_24
        '
        Me.M15to19N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_24.Location = New System.Drawing.Point(913, 1074)
        Me.M15to19N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_24.Name = "M15to19N_24"
        Me.M15to19N_24.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_24.TabIndex = 7248
        Me.M15to19N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_24
        '
        Me.M10to14N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_24.Location = New System.Drawing.Point(844, 1074)
        Me.M10to14N_24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_24.Name = "M10to14N_24"
        Me.M10to14N_24.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_24.TabIndex = 7247
        Me.M10to14N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_211
        '
        Me.F25to49N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_211.Location = New System.Drawing.Point(1672, 1024)
        Me.F25to49N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_211.Name = "F25to49N_211"
        Me.F25to49N_211.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_211.TabIndex = 7240
        Me.F25to49N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_211
        '
        Me.F20to24N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_211.Location = New System.Drawing.Point(1603, 1024)
        Me.F20to24N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_211.Name = "F20to24N_211"
        Me.F20to24N_211.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_211.TabIndex = 7239
        Me.F20to24N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_211
        '
        Me.F15to19N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_211.Location = New System.Drawing.Point(1534, 1024)
        Me.F15to19N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_211.Name = "F15to19N_211"
        Me.F15to19N_211.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_211.TabIndex = 7238
        Me.F15to19N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_211
        '
        Me.F10to14N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_211.Location = New System.Drawing.Point(1465, 1024)
        Me.F10to14N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_211.Name = "F10to14N_211"
        Me.F10to14N_211.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_211.TabIndex = 7237
        Me.F10to14N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_211
        '
        Me.M25to49N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_211.Location = New System.Drawing.Point(1051, 1024)
        Me.M25to49N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_211.Name = "M25to49N_211"
        Me.M25to49N_211.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_211.TabIndex = 7232
        Me.M25to49N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_211
        '
        Me.M20to24N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_211.Location = New System.Drawing.Point(982, 1024)
        Me.M20to24N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_211.Name = "M20to24N_211"
        Me.M20to24N_211.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_211.TabIndex = 7231
        Me.M20to24N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_211
        '
        Me.M15to19N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_211.Location = New System.Drawing.Point(913, 1024)
        Me.M15to19N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_211.Name = "M15to19N_211"
        Me.M15to19N_211.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_211.TabIndex = 7230
        Me.M15to19N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_211
        '
        Me.M10to14N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_211.Location = New System.Drawing.Point(844, 1024)
        Me.M10to14N_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_211.Name = "M10to14N_211"
        Me.M10to14N_211.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_211.TabIndex = 7229
        Me.M10to14N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_210
        '
        Me.F25to49N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_210.Location = New System.Drawing.Point(1672, 974)
        Me.F25to49N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_210.Name = "F25to49N_210"
        Me.F25to49N_210.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_210.TabIndex = 7222
        Me.F25to49N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_210
        '
        Me.F20to24N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_210.Location = New System.Drawing.Point(1603, 974)
        Me.F20to24N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_210.Name = "F20to24N_210"
        Me.F20to24N_210.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_210.TabIndex = 7221
        Me.F20to24N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_210
        '
        Me.F15to19N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_210.Location = New System.Drawing.Point(1534, 974)
        Me.F15to19N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_210.Name = "F15to19N_210"
        Me.F15to19N_210.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_210.TabIndex = 7220
        Me.F15to19N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_210
        '
        Me.F10to14N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_210.Location = New System.Drawing.Point(1465, 974)
        Me.F10to14N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_210.Name = "F10to14N_210"
        Me.F10to14N_210.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_210.TabIndex = 7219
        Me.F10to14N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_210
        '
        Me.M25to49N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_210.Location = New System.Drawing.Point(1051, 974)
        Me.M25to49N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_210.Name = "M25to49N_210"
        Me.M25to49N_210.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_210.TabIndex = 7214
        Me.M25to49N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_210
        '
        Me.M20to24N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_210.Location = New System.Drawing.Point(982, 974)
        Me.M20to24N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_210.Name = "M20to24N_210"
        Me.M20to24N_210.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_210.TabIndex = 7213
        Me.M20to24N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_210
        '
        Me.M15to19N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_210.Location = New System.Drawing.Point(913, 974)
        Me.M15to19N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_210.Name = "M15to19N_210"
        Me.M15to19N_210.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_210.TabIndex = 7212
        Me.M15to19N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_210
        '
        Me.M10to14N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_210.Location = New System.Drawing.Point(844, 974)
        Me.M10to14N_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_210.Name = "M10to14N_210"
        Me.M10to14N_210.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_210.TabIndex = 7211
        Me.M10to14N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_23
        '
        Me.F25to49N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F25to49N_23.Location = New System.Drawing.Point(1672, 924)
        Me.F25to49N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_23.Name = "F25to49N_23"
        Me.F25to49N_23.ReadOnly = True
        Me.F25to49N_23.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_23.TabIndex = 6382
        Me.F25to49N_23.TabStop = False
        Me.F25to49N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_23
        '
        Me.F20to24N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F20to24N_23.Location = New System.Drawing.Point(1603, 924)
        Me.F20to24N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_23.Name = "F20to24N_23"
        Me.F20to24N_23.ReadOnly = True
        Me.F20to24N_23.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_23.TabIndex = 6381
        Me.F20to24N_23.TabStop = False
        Me.F20to24N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_23
        '
        Me.F15to19N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15to19N_23.Location = New System.Drawing.Point(1534, 924)
        Me.F15to19N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_23.Name = "F15to19N_23"
        Me.F15to19N_23.ReadOnly = True
        Me.F15to19N_23.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_23.TabIndex = 6380
        Me.F15to19N_23.TabStop = False
        Me.F15to19N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_23
        '
        Me.F10to14N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F10to14N_23.Location = New System.Drawing.Point(1465, 924)
        Me.F10to14N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_23.Name = "F10to14N_23"
        Me.F10to14N_23.ReadOnly = True
        Me.F10to14N_23.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_23.TabIndex = 6379
        Me.F10to14N_23.TabStop = False
        Me.F10to14N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_23
        '
        Me.M25to49N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M25to49N_23.Location = New System.Drawing.Point(1051, 924)
        Me.M25to49N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_23.Name = "M25to49N_23"
        Me.M25to49N_23.ReadOnly = True
        Me.M25to49N_23.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_23.TabIndex = 6378
        Me.M25to49N_23.TabStop = False
        Me.M25to49N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label145.ForeColor = System.Drawing.Color.Blue
        Me.Label145.Location = New System.Drawing.Point(1672, 762)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(60, 48)
        Me.Label145.TabIndex = 6377
        Me.Label145.Text = "25-49 years"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(1603, 762)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(60, 48)
        Me.Label144.TabIndex = 6376
        Me.Label144.Text = "20-24 years"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(1534, 762)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(60, 48)
        Me.Label143.TabIndex = 6375
        Me.Label143.Text = "15-19 years"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(1465, 762)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(60, 48)
        Me.Label142.TabIndex = 6374
        Me.Label142.Text = "10-14 years"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Location = New System.Drawing.Point(1051, 762)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(60, 48)
        Me.Label141.TabIndex = 6373
        Me.Label141.Text = "25-49 years"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label140.ForeColor = System.Drawing.Color.Blue
        Me.Label140.Location = New System.Drawing.Point(982, 762)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(60, 48)
        Me.Label140.TabIndex = 6372
        Me.Label140.Text = "20-24 years"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label139.ForeColor = System.Drawing.Color.Blue
        Me.Label139.Location = New System.Drawing.Point(913, 762)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(60, 48)
        Me.Label139.TabIndex = 6371
        Me.Label139.Text = "15-19 years"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label138.ForeColor = System.Drawing.Color.Blue
        Me.Label138.Location = New System.Drawing.Point(844, 762)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(60, 48)
        Me.Label138.TabIndex = 6370
        Me.Label138.Text = "10-14 years"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F25to49N_110
        '
        Me.F25to49N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_110.Location = New System.Drawing.Point(1672, 622)
        Me.F25to49N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_110.Name = "F25to49N_110"
        Me.F25to49N_110.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_110.TabIndex = 7168
        Me.F25to49N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_110
        '
        Me.F20to24N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_110.Location = New System.Drawing.Point(1603, 622)
        Me.F20to24N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_110.Name = "F20to24N_110"
        Me.F20to24N_110.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_110.TabIndex = 7167
        Me.F20to24N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_110
        '
        Me.F15to19N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_110.Location = New System.Drawing.Point(1534, 622)
        Me.F15to19N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_110.Name = "F15to19N_110"
        Me.F15to19N_110.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_110.TabIndex = 7166
        Me.F15to19N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_110
        '
        Me.F10to14N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_110.Location = New System.Drawing.Point(1465, 622)
        Me.F10to14N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_110.Name = "F10to14N_110"
        Me.F10to14N_110.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_110.TabIndex = 7165
        Me.F10to14N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_110
        '
        Me.M25to49N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_110.Location = New System.Drawing.Point(1051, 622)
        Me.M25to49N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_110.Name = "M25to49N_110"
        Me.M25to49N_110.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_110.TabIndex = 7160
        Me.M25to49N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_110
        '
        Me.M20to24N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_110.Location = New System.Drawing.Point(982, 622)
        Me.M20to24N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_110.Name = "M20to24N_110"
        Me.M20to24N_110.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_110.TabIndex = 7159
        Me.M20to24N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_110
        '
        Me.M15to19N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_110.Location = New System.Drawing.Point(913, 622)
        Me.M15to19N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_110.Name = "M15to19N_110"
        Me.M15to19N_110.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_110.TabIndex = 7158
        Me.M15to19N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_110
        '
        Me.M10to14N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_110.Location = New System.Drawing.Point(844, 622)
        Me.M10to14N_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_110.Name = "M10to14N_110"
        Me.M10to14N_110.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_110.TabIndex = 7157
        Me.M10to14N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_19
        '
        Me.F25to49N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_19.Location = New System.Drawing.Point(1672, 572)
        Me.F25to49N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_19.Name = "F25to49N_19"
        Me.F25to49N_19.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_19.TabIndex = 7151
        Me.F25to49N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_19
        '
        Me.F20to24N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_19.Location = New System.Drawing.Point(1603, 572)
        Me.F20to24N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_19.Name = "F20to24N_19"
        Me.F20to24N_19.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_19.TabIndex = 7150
        Me.F20to24N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_19
        '
        Me.F15to19N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_19.Location = New System.Drawing.Point(1534, 572)
        Me.F15to19N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_19.Name = "F15to19N_19"
        Me.F15to19N_19.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_19.TabIndex = 7149
        Me.F15to19N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_19
        '
        Me.F10to14N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_19.Location = New System.Drawing.Point(1465, 572)
        Me.F10to14N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_19.Name = "F10to14N_19"
        Me.F10to14N_19.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_19.TabIndex = 7148
        Me.F10to14N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_19
        '
        Me.M25to49N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_19.Location = New System.Drawing.Point(1051, 572)
        Me.M25to49N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_19.Name = "M25to49N_19"
        Me.M25to49N_19.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_19.TabIndex = 7143
        Me.M25to49N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_19
        '
        Me.M20to24N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_19.Location = New System.Drawing.Point(982, 572)
        Me.M20to24N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_19.Name = "M20to24N_19"
        Me.M20to24N_19.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_19.TabIndex = 7142
        Me.M20to24N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_19
        '
        Me.M15to19N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_19.Location = New System.Drawing.Point(913, 572)
        Me.M15to19N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_19.Name = "M15to19N_19"
        Me.M15to19N_19.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_19.TabIndex = 7141
        Me.M15to19N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_19
        '
        Me.M10to14N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_19.Location = New System.Drawing.Point(844, 572)
        Me.M10to14N_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_19.Name = "M10to14N_19"
        Me.M10to14N_19.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_19.TabIndex = 7140
        Me.M10to14N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_18
        '
        Me.F25to49N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_18.Location = New System.Drawing.Point(1672, 522)
        Me.F25to49N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_18.Name = "F25to49N_18"
        Me.F25to49N_18.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_18.TabIndex = 7134
        Me.F25to49N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_18
        '
        Me.F20to24N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_18.Location = New System.Drawing.Point(1603, 522)
        Me.F20to24N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_18.Name = "F20to24N_18"
        Me.F20to24N_18.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_18.TabIndex = 7133
        Me.F20to24N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_18
        '
        Me.F15to19N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_18.Location = New System.Drawing.Point(1534, 522)
        Me.F15to19N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_18.Name = "F15to19N_18"
        Me.F15to19N_18.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_18.TabIndex = 7132
        Me.F15to19N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_18
        '
        Me.F10to14N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_18.Location = New System.Drawing.Point(1465, 522)
        Me.F10to14N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_18.Name = "F10to14N_18"
        Me.F10to14N_18.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_18.TabIndex = 7131
        Me.F10to14N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_18
        '
        Me.M25to49N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_18.Location = New System.Drawing.Point(1051, 522)
        Me.M25to49N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_18.Name = "M25to49N_18"
        Me.M25to49N_18.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_18.TabIndex = 7126
        Me.M25to49N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_18
        '
        Me.M20to24N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_18.Location = New System.Drawing.Point(982, 522)
        Me.M20to24N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_18.Name = "M20to24N_18"
        Me.M20to24N_18.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_18.TabIndex = 7125
        Me.M20to24N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_18
        '
        Me.M15to19N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_18.Location = New System.Drawing.Point(913, 522)
        Me.M15to19N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_18.Name = "M15to19N_18"
        Me.M15to19N_18.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_18.TabIndex = 7124
        Me.M15to19N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_18
        '
        Me.M10to14N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_18.Location = New System.Drawing.Point(844, 522)
        Me.M10to14N_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_18.Name = "M10to14N_18"
        Me.M10to14N_18.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_18.TabIndex = 7123
        Me.M10to14N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_17
        '
        Me.F25to49N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_17.Location = New System.Drawing.Point(1672, 472)
        Me.F25to49N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_17.Name = "F25to49N_17"
        Me.F25to49N_17.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_17.TabIndex = 7117
        Me.F25to49N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_17
        '
        Me.F20to24N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_17.Location = New System.Drawing.Point(1603, 472)
        Me.F20to24N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_17.Name = "F20to24N_17"
        Me.F20to24N_17.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_17.TabIndex = 7116
        Me.F20to24N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_17
        '
        Me.F15to19N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_17.Location = New System.Drawing.Point(1534, 472)
        Me.F15to19N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_17.Name = "F15to19N_17"
        Me.F15to19N_17.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_17.TabIndex = 7115
        Me.F15to19N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_17
        '
        Me.F10to14N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_17.Location = New System.Drawing.Point(1465, 472)
        Me.F10to14N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_17.Name = "F10to14N_17"
        Me.F10to14N_17.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_17.TabIndex = 7114
        Me.F10to14N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_17
        '
        Me.M25to49N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_17.Location = New System.Drawing.Point(1051, 472)
        Me.M25to49N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_17.Name = "M25to49N_17"
        Me.M25to49N_17.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_17.TabIndex = 7109
        Me.M25to49N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_17
        '
        Me.M20to24N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_17.Location = New System.Drawing.Point(982, 472)
        Me.M20to24N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_17.Name = "M20to24N_17"
        Me.M20to24N_17.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_17.TabIndex = 7108
        Me.M20to24N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_17
        '
        Me.M15to19N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_17.Location = New System.Drawing.Point(913, 472)
        Me.M15to19N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_17.Name = "M15to19N_17"
        Me.M15to19N_17.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_17.TabIndex = 7107
        Me.M15to19N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_17
        '
        Me.M10to14N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_17.Location = New System.Drawing.Point(844, 472)
        Me.M10to14N_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_17.Name = "M10to14N_17"
        Me.M10to14N_17.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_17.TabIndex = 7106
        Me.M10to14N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_111
        '
        Me.F25to49N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_111.Location = New System.Drawing.Point(1672, 422)
        Me.F25to49N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_111.Name = "F25to49N_111"
        Me.F25to49N_111.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_111.TabIndex = 7100
        Me.F25to49N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_111
        '
        Me.F20to24N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_111.Location = New System.Drawing.Point(1603, 422)
        Me.F20to24N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_111.Name = "F20to24N_111"
        Me.F20to24N_111.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_111.TabIndex = 7099
        Me.F20to24N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_111
        '
        Me.F15to19N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_111.Location = New System.Drawing.Point(1534, 422)
        Me.F15to19N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_111.Name = "F15to19N_111"
        Me.F15to19N_111.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_111.TabIndex = 7098
        Me.F15to19N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_111
        '
        Me.F10to14N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_111.Location = New System.Drawing.Point(1465, 422)
        Me.F10to14N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_111.Name = "F10to14N_111"
        Me.F10to14N_111.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_111.TabIndex = 7097
        Me.F10to14N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_111
        '
        Me.M25to49N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_111.Location = New System.Drawing.Point(1051, 422)
        Me.M25to49N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_111.Name = "M25to49N_111"
        Me.M25to49N_111.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_111.TabIndex = 7092
        Me.M25to49N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_111
        '
        Me.M20to24N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_111.Location = New System.Drawing.Point(982, 422)
        Me.M20to24N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_111.Name = "M20to24N_111"
        Me.M20to24N_111.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_111.TabIndex = 7091
        Me.M20to24N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_111
        '
        Me.M15to19N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_111.Location = New System.Drawing.Point(913, 422)
        Me.M15to19N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_111.Name = "M15to19N_111"
        Me.M15to19N_111.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_111.TabIndex = 7090
        Me.M15to19N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_111
        '
        Me.M10to14N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_111.Location = New System.Drawing.Point(844, 422)
        Me.M10to14N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_111.Name = "M10to14N_111"
        Me.M10to14N_111.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_111.TabIndex = 7089
        Me.M10to14N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_16
        '
        Me.F25to49N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_16.Location = New System.Drawing.Point(1672, 372)
        Me.F25to49N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_16.Name = "F25to49N_16"
        Me.F25to49N_16.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_16.TabIndex = 7083
        Me.F25to49N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_16
        '
        Me.F20to24N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_16.Location = New System.Drawing.Point(1603, 372)
        Me.F20to24N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_16.Name = "F20to24N_16"
        Me.F20to24N_16.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_16.TabIndex = 7082
        Me.F20to24N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_16
        '
        Me.F15to19N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_16.Location = New System.Drawing.Point(1534, 372)
        Me.F15to19N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_16.Name = "F15to19N_16"
        Me.F15to19N_16.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_16.TabIndex = 7081
        Me.F15to19N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_16
        '
        Me.F10to14N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_16.Location = New System.Drawing.Point(1465, 372)
        Me.F10to14N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_16.Name = "F10to14N_16"
        Me.F10to14N_16.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_16.TabIndex = 7080
        Me.F10to14N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_16
        '
        Me.M25to49N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_16.Location = New System.Drawing.Point(1051, 372)
        Me.M25to49N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_16.Name = "M25to49N_16"
        Me.M25to49N_16.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_16.TabIndex = 7075
        Me.M25to49N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_16
        '
        Me.M20to24N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_16.Location = New System.Drawing.Point(982, 372)
        Me.M20to24N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_16.Name = "M20to24N_16"
        Me.M20to24N_16.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_16.TabIndex = 7074
        Me.M20to24N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_16
        '
        Me.M15to19N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_16.Location = New System.Drawing.Point(913, 372)
        Me.M15to19N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_16.Name = "M15to19N_16"
        Me.M15to19N_16.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_16.TabIndex = 7073
        Me.M15to19N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_16
        '
        Me.M10to14N_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_16.Location = New System.Drawing.Point(844, 372)
        Me.M10to14N_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_16.Name = "M10to14N_16"
        Me.M10to14N_16.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_16.TabIndex = 7072
        Me.M10to14N_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_15
        '
        Me.F25to49N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_15.Location = New System.Drawing.Point(1672, 322)
        Me.F25to49N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_15.Name = "F25to49N_15"
        Me.F25to49N_15.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_15.TabIndex = 7066
        Me.F25to49N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_15
        '
        Me.F20to24N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_15.Location = New System.Drawing.Point(1603, 322)
        Me.F20to24N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_15.Name = "F20to24N_15"
        Me.F20to24N_15.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_15.TabIndex = 7065
        Me.F20to24N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_15
        '
        Me.F15to19N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_15.Location = New System.Drawing.Point(1534, 322)
        Me.F15to19N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_15.Name = "F15to19N_15"
        Me.F15to19N_15.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_15.TabIndex = 7064
        Me.F15to19N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_15
        '
        Me.F10to14N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_15.Location = New System.Drawing.Point(1465, 322)
        Me.F10to14N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_15.Name = "F10to14N_15"
        Me.F10to14N_15.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_15.TabIndex = 7063
        Me.F10to14N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_15
        '
        Me.M25to49N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_15.Location = New System.Drawing.Point(1051, 322)
        Me.M25to49N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_15.Name = "M25to49N_15"
        Me.M25to49N_15.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_15.TabIndex = 7058
        Me.M25to49N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_15
        '
        Me.M20to24N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_15.Location = New System.Drawing.Point(982, 322)
        Me.M20to24N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_15.Name = "M20to24N_15"
        Me.M20to24N_15.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_15.TabIndex = 7057
        Me.M20to24N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_15
        '
        Me.M15to19N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_15.Location = New System.Drawing.Point(913, 322)
        Me.M15to19N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_15.Name = "M15to19N_15"
        Me.M15to19N_15.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_15.TabIndex = 7056
        Me.M15to19N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_15
        '
        Me.M10to14N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_15.Location = New System.Drawing.Point(844, 322)
        Me.M10to14N_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_15.Name = "M10to14N_15"
        Me.M10to14N_15.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_15.TabIndex = 7055
        Me.M10to14N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_14
        '
        Me.F25to49N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_14.Location = New System.Drawing.Point(1672, 272)
        Me.F25to49N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_14.Name = "F25to49N_14"
        Me.F25to49N_14.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_14.TabIndex = 7049
        Me.F25to49N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_14
        '
        Me.F20to24N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_14.Location = New System.Drawing.Point(1603, 272)
        Me.F20to24N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_14.Name = "F20to24N_14"
        Me.F20to24N_14.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_14.TabIndex = 7048
        Me.F20to24N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_14
        '
        Me.F15to19N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_14.Location = New System.Drawing.Point(1534, 272)
        Me.F15to19N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_14.Name = "F15to19N_14"
        Me.F15to19N_14.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_14.TabIndex = 7047
        Me.F15to19N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_14
        '
        Me.F10to14N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_14.Location = New System.Drawing.Point(1465, 272)
        Me.F10to14N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_14.Name = "F10to14N_14"
        Me.F10to14N_14.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_14.TabIndex = 7046
        Me.F10to14N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_14
        '
        Me.M25to49N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_14.Location = New System.Drawing.Point(1051, 272)
        Me.M25to49N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_14.Name = "M25to49N_14"
        Me.M25to49N_14.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_14.TabIndex = 7041
        Me.M25to49N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_14
        '
        Me.M20to24N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_14.Location = New System.Drawing.Point(982, 272)
        Me.M20to24N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_14.Name = "M20to24N_14"
        Me.M20to24N_14.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_14.TabIndex = 7040
        Me.M20to24N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_14
        '
        Me.M15to19N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_14.Location = New System.Drawing.Point(913, 272)
        Me.M15to19N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_14.Name = "M15to19N_14"
        Me.M15to19N_14.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_14.TabIndex = 7039
        Me.M15to19N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_14
        '
        Me.M10to14N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_14.Location = New System.Drawing.Point(844, 272)
        Me.M10to14N_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_14.Name = "M10to14N_14"
        Me.M10to14N_14.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_14.TabIndex = 7038
        Me.M10to14N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_13
        '
        Me.F25to49N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F25to49N_13.Location = New System.Drawing.Point(1672, 222)
        Me.F25to49N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_13.Name = "F25to49N_13"
        Me.F25to49N_13.ReadOnly = True
        Me.F25to49N_13.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_13.TabIndex = 6285
        Me.F25to49N_13.TabStop = False
        Me.F25to49N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_13
        '
        Me.F20to24N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F20to24N_13.Location = New System.Drawing.Point(1603, 222)
        Me.F20to24N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_13.Name = "F20to24N_13"
        Me.F20to24N_13.ReadOnly = True
        Me.F20to24N_13.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_13.TabIndex = 6284
        Me.F20to24N_13.TabStop = False
        Me.F20to24N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_13
        '
        Me.F15to19N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15to19N_13.Location = New System.Drawing.Point(1534, 222)
        Me.F15to19N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_13.Name = "F15to19N_13"
        Me.F15to19N_13.ReadOnly = True
        Me.F15to19N_13.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_13.TabIndex = 6283
        Me.F15to19N_13.TabStop = False
        Me.F15to19N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_13
        '
        Me.F10to14N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F10to14N_13.Location = New System.Drawing.Point(1465, 222)
        Me.F10to14N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_13.Name = "F10to14N_13"
        Me.F10to14N_13.ReadOnly = True
        Me.F10to14N_13.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_13.TabIndex = 6282
        Me.F10to14N_13.TabStop = False
        Me.F10to14N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_13
        '
        Me.M25to49N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M25to49N_13.Location = New System.Drawing.Point(1051, 222)
        Me.M25to49N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_13.Name = "M25to49N_13"
        Me.M25to49N_13.ReadOnly = True
        Me.M25to49N_13.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_13.TabIndex = 6281
        Me.M25to49N_13.TabStop = False
        Me.M25to49N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_13
        '
        Me.M20to24N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M20to24N_13.Location = New System.Drawing.Point(982, 222)
        Me.M20to24N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_13.Name = "M20to24N_13"
        Me.M20to24N_13.ReadOnly = True
        Me.M20to24N_13.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_13.TabIndex = 6280
        Me.M20to24N_13.TabStop = False
        Me.M20to24N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_13
        '
        Me.M15to19N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M15to19N_13.Location = New System.Drawing.Point(913, 222)
        Me.M15to19N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_13.Name = "M15to19N_13"
        Me.M15to19N_13.ReadOnly = True
        Me.M15to19N_13.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_13.TabIndex = 6279
        Me.M15to19N_13.TabStop = False
        Me.M15to19N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_13
        '
        Me.M10to14N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M10to14N_13.Location = New System.Drawing.Point(844, 222)
        Me.M10to14N_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_13.Name = "M10to14N_13"
        Me.M10to14N_13.ReadOnly = True
        Me.M10to14N_13.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_13.TabIndex = 6278
        Me.M10to14N_13.TabStop = False
        Me.M10to14N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_12
        '
        Me.F25to49N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_12.Location = New System.Drawing.Point(1672, 172)
        Me.F25to49N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_12.Name = "F25to49N_12"
        Me.F25to49N_12.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_12.TabIndex = 7032
        Me.F25to49N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_12
        '
        Me.F20to24N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_12.Location = New System.Drawing.Point(1603, 172)
        Me.F20to24N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_12.Name = "F20to24N_12"
        Me.F20to24N_12.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_12.TabIndex = 7031
        Me.F20to24N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_12
        '
        Me.F15to19N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_12.Location = New System.Drawing.Point(1534, 172)
        Me.F15to19N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_12.Name = "F15to19N_12"
        Me.F15to19N_12.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_12.TabIndex = 7030
        Me.F15to19N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_12
        '
        Me.F10to14N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_12.Location = New System.Drawing.Point(1465, 172)
        Me.F10to14N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F10to14N_12.Name = "F10to14N_12"
        Me.F10to14N_12.Size = New System.Drawing.Size(59, 23)
        Me.F10to14N_12.TabIndex = 7029
        Me.F10to14N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_12
        '
        Me.M25to49N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_12.Location = New System.Drawing.Point(1051, 172)
        Me.M25to49N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M25to49N_12.Name = "M25to49N_12"
        Me.M25to49N_12.Size = New System.Drawing.Size(59, 23)
        Me.M25to49N_12.TabIndex = 7024
        Me.M25to49N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_12
        '
        Me.M20to24N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_12.Location = New System.Drawing.Point(982, 172)
        Me.M20to24N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M20to24N_12.Name = "M20to24N_12"
        Me.M20to24N_12.Size = New System.Drawing.Size(59, 23)
        Me.M20to24N_12.TabIndex = 7023
        Me.M20to24N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_12
        '
        Me.M15to19N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_12.Location = New System.Drawing.Point(913, 172)
        Me.M15to19N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M15to19N_12.Name = "M15to19N_12"
        Me.M15to19N_12.Size = New System.Drawing.Size(59, 23)
        Me.M15to19N_12.TabIndex = 7022
        Me.M15to19N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_12
        '
        Me.M10to14N_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_12.Location = New System.Drawing.Point(844, 172)
        Me.M10to14N_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M10to14N_12.Name = "M10to14N_12"
        Me.M10to14N_12.Size = New System.Drawing.Size(59, 23)
        Me.M10to14N_12.TabIndex = 7021
        Me.M10to14N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_11
        '
        Me.F25to49N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_11.Location = New System.Drawing.Point(1672, 122)
        Me.F25to49N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F25to49N_11.Name = "F25to49N_11"
        Me.F25to49N_11.Size = New System.Drawing.Size(59, 23)
        Me.F25to49N_11.TabIndex = 7015
        Me.F25to49N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_11
        '
        Me.F20to24N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_11.Location = New System.Drawing.Point(1603, 122)
        Me.F20to24N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F20to24N_11.Name = "F20to24N_11"
        Me.F20to24N_11.Size = New System.Drawing.Size(59, 23)
        Me.F20to24N_11.TabIndex = 7014
        Me.F20to24N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_11
        '
        Me.F15to19N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_11.Location = New System.Drawing.Point(1534, 122)
        Me.F15to19N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F15to19N_11.Name = "F15to19N_11"
        Me.F15to19N_11.Size = New System.Drawing.Size(59, 23)
        Me.F15to19N_11.TabIndex = 7013
        Me.F15to19N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_11
        '
        Me.F10to14N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_11.Location = New System.Drawing.Point(1465, 122)
    End Sub
End Class
