Partial Class frmHTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'POS2_TOTAL10TO14
        '
        Me.POS2_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL10TO14.Enabled = False
        Me.POS2_TOTAL10TO14.Location = New System.Drawing.Point(2175, 490)
        Me.POS2_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL10TO14.MaxLength = 20
        Me.POS2_TOTAL10TO14.Name = "POS2_TOTAL10TO14"
        Me.POS2_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL10TO14.TabIndex = 100881
        Me.POS2_TOTAL10TO14.TabStop = False
        Me.POS2_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F15TO19
        '
        Me.POS2_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F15TO19.BackColor = System.Drawing.Color.White
        Me.POS2_F15TO19.Location = New System.Drawing.Point(2014, 563)
        Me.POS2_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F15TO19.MaxLength = 20
        Me.POS2_F15TO19.Name = "POS2_F15TO19"
        Me.POS2_F15TO19.ReadOnly = True
        Me.POS2_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F15TO19.TabIndex = 80
        Me.POS2_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL15TO19
        '
        Me.POS2_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL15TO19.Enabled = False
        Me.POS2_TOTAL15TO19.Location = New System.Drawing.Point(2175, 563)
        Me.POS2_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL15TO19.MaxLength = 20
        Me.POS2_TOTAL15TO19.Name = "POS2_TOTAL15TO19"
        Me.POS2_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL15TO19.TabIndex = 100894
        Me.POS2_TOTAL15TO19.TabStop = False
        Me.POS2_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M20TO24
        '
        Me.POS2_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M20TO24.BackColor = System.Drawing.Color.White
        Me.POS2_M20TO24.Location = New System.Drawing.Point(1853, 636)
        Me.POS2_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M20TO24.MaxLength = 20
        Me.POS2_M20TO24.Name = "POS2_M20TO24"
        Me.POS2_M20TO24.ReadOnly = True
        Me.POS2_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M20TO24.TabIndex = 95
        Me.POS2_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F25TO29
        '
        Me.POS2_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F25TO29.BackColor = System.Drawing.Color.White
        Me.POS2_F25TO29.Location = New System.Drawing.Point(2014, 709)
        Me.POS2_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F25TO29.MaxLength = 20
        Me.POS2_F25TO29.Name = "POS2_F25TO29"
        Me.POS2_F25TO29.ReadOnly = True
        Me.POS2_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F25TO29.TabIndex = 112
        Me.POS2_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL25TO29
        '
        Me.POS2_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL25TO29.Enabled = False
        Me.POS2_TOTAL25TO29.Location = New System.Drawing.Point(2175, 709)
        Me.POS2_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL25TO29.MaxLength = 20
        Me.POS2_TOTAL25TO29.Name = "POS2_TOTAL25TO29"
        Me.POS2_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL25TO29.TabIndex = 100884
        Me.POS2_TOTAL25TO29.TabStop = False
        Me.POS2_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M30TO34
        '
        Me.POS2_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M30TO34.BackColor = System.Drawing.Color.White
        Me.POS2_M30TO34.Location = New System.Drawing.Point(1853, 782)
        Me.POS2_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M30TO34.MaxLength = 20
        Me.POS2_M30TO34.Name = "POS2_M30TO34"
        Me.POS2_M30TO34.ReadOnly = True
        Me.POS2_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M30TO34.TabIndex = 127
        Me.POS2_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F35TO39
        '
        Me.POS2_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F35TO39.BackColor = System.Drawing.Color.White
        Me.POS2_F35TO39.Location = New System.Drawing.Point(2014, 855)
        Me.POS2_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F35TO39.MaxLength = 20
        Me.POS2_F35TO39.Name = "POS2_F35TO39"
        Me.POS2_F35TO39.ReadOnly = True
        Me.POS2_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F35TO39.TabIndex = 144
        Me.POS2_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL35TO39
        '
        Me.POS2_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL35TO39.Enabled = False
        Me.POS2_TOTAL35TO39.Location = New System.Drawing.Point(2175, 855)
        Me.POS2_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL35TO39.MaxLength = 20
        Me.POS2_TOTAL35TO39.Name = "POS2_TOTAL35TO39"
        Me.POS2_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL35TO39.TabIndex = 100887
        Me.POS2_TOTAL35TO39.TabStop = False
        Me.POS2_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M40TO44
        '
        Me.POS2_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M40TO44.BackColor = System.Drawing.Color.White
        Me.POS2_M40TO44.Location = New System.Drawing.Point(1853, 928)
        Me.POS2_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M40TO44.MaxLength = 20
        Me.POS2_M40TO44.Name = "POS2_M40TO44"
        Me.POS2_M40TO44.ReadOnly = True
        Me.POS2_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M40TO44.TabIndex = 159
        Me.POS2_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F45TO49
        '
        Me.POS2_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F45TO49.BackColor = System.Drawing.Color.White
        Me.POS2_F45TO49.Location = New System.Drawing.Point(2014, 1001)
        Me.POS2_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F45TO49.MaxLength = 20
        Me.POS2_F45TO49.Name = "POS2_F45TO49"
        Me.POS2_F45TO49.ReadOnly = True
        Me.POS2_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F45TO49.TabIndex = 176
        Me.POS2_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL45TO49
        '
        Me.POS2_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL45TO49.Enabled = False
        Me.POS2_TOTAL45TO49.Location = New System.Drawing.Point(2175, 1001)
        Me.POS2_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL45TO49.MaxLength = 20
        Me.POS2_TOTAL45TO49.Name = "POS2_TOTAL45TO49"
        Me.POS2_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL45TO49.TabIndex = 100890
        Me.POS2_TOTAL45TO49.TabStop = False
        Me.POS2_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M50PLUS
        '
        Me.POS2_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M50PLUS.BackColor = System.Drawing.Color.White
        Me.POS2_M50PLUS.Location = New System.Drawing.Point(1853, 1074)
        Me.POS2_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M50PLUS.MaxLength = 20
        Me.POS2_M50PLUS.Name = "POS2_M50PLUS"
        Me.POS2_M50PLUS.ReadOnly = True
        Me.POS2_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M50PLUS.TabIndex = 191
        Me.POS2_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_MTOTAL
        '
        Me.POS2_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_MTOTAL.Enabled = False
        Me.POS2_MTOTAL.Location = New System.Drawing.Point(1853, 1147)
        Me.POS2_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_MTOTAL.MaxLength = 20
        Me.POS2_MTOTAL.Name = "POS2_MTOTAL"
        Me.POS2_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS2_MTOTAL.TabIndex = 100892
        Me.POS2_MTOTAL.TabStop = False
        Me.POS2_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL
        '
        Me.POS2_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL.Enabled = False
        Me.POS2_TOTAL.Location = New System.Drawing.Point(2175, 1147)
        Me.POS2_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL.MaxLength = 20
        Me.POS2_TOTAL.Name = "POS2_TOTAL"
        Me.POS2_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL.TabIndex = 100895
        Me.POS2_TOTAL.TabStop = False
        Me.POS2_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label201, 3)
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.Location = New System.Drawing.Point(1842, 230)
        Me.Label201.Margin = New System.Windows.Forms.Padding(0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(482, 23)
        Me.Label201.TabIndex = 100880
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(1850, 157)
        Me.Label194.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(144, 72)
        Me.Label194.TabIndex = 100878
        Me.Label194.Text = "Male"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(2011, 157)
        Me.Label199.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(144, 72)
        Me.Label199.TabIndex = 100877
        Me.Label199.Text = "Female"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(2172, 157)
        Me.Label200.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(144, 72)
        Me.Label200.TabIndex = 100879
        Me.Label200.Text = "Total"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label177.Location = New System.Drawing.Point(2325, 1)
        Me.Label177.Margin = New System.Windows.Forms.Padding(0)
        Me.Label177.Name = "Label177"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label177, 16)
        Me.Label177.Size = New System.Drawing.Size(25, 1201)
        Me.Label177.TabIndex = 100876
        '
        'TST2_F1TO4
        '
        Me.TST2_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F1TO4.BackColor = System.Drawing.Color.White
        Me.TST2_F1TO4.Location = New System.Drawing.Point(1510, 344)
        Me.TST2_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F1TO4.MaxLength = 20
        Me.TST2_F1TO4.Name = "TST2_F1TO4"
        Me.TST2_F1TO4.ReadOnly = True
        Me.TST2_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F1TO4.TabIndex = 30
        Me.TST2_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F5TO9
        '
        Me.TST2_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F5TO9.BackColor = System.Drawing.Color.White
        Me.TST2_F5TO9.Location = New System.Drawing.Point(1510, 417)
        Me.TST2_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F5TO9.MaxLength = 20
        Me.TST2_F5TO9.Name = "TST2_F5TO9"
        Me.TST2_F5TO9.ReadOnly = True
        Me.TST2_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F5TO9.TabIndex = 46
        Me.TST2_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F10TO14
        '
        Me.TST2_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F10TO14.BackColor = System.Drawing.Color.White
        Me.TST2_F10TO14.Location = New System.Drawing.Point(1510, 490)
        Me.TST2_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F10TO14.MaxLength = 20
        Me.TST2_F10TO14.Name = "TST2_F10TO14"
        Me.TST2_F10TO14.ReadOnly = True
        Me.TST2_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F10TO14.TabIndex = 62
        Me.TST2_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F15TO19
        '
        Me.TST2_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F15TO19.BackColor = System.Drawing.Color.White
        Me.TST2_F15TO19.Location = New System.Drawing.Point(1510, 563)
        Me.TST2_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F15TO19.MaxLength = 20
        Me.TST2_F15TO19.Name = "TST2_F15TO19"
        Me.TST2_F15TO19.ReadOnly = True
        Me.TST2_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F15TO19.TabIndex = 78
        Me.TST2_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F20TO24
        '
        Me.TST2_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F20TO24.BackColor = System.Drawing.Color.White
        Me.TST2_F20TO24.Location = New System.Drawing.Point(1510, 636)
        Me.TST2_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F20TO24.MaxLength = 20
        Me.TST2_F20TO24.Name = "TST2_F20TO24"
        Me.TST2_F20TO24.ReadOnly = True
        Me.TST2_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F20TO24.TabIndex = 94
        Me.TST2_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F25TO29
        '
        Me.TST2_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F25TO29.BackColor = System.Drawing.Color.White
        Me.TST2_F25TO29.Location = New System.Drawing.Point(1510, 709)
        Me.TST2_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F25TO29.MaxLength = 20
        Me.TST2_F25TO29.Name = "TST2_F25TO29"
        Me.TST2_F25TO29.ReadOnly = True
        Me.TST2_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F25TO29.TabIndex = 110
        Me.TST2_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F30TO34
        '
        Me.TST2_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F30TO34.BackColor = System.Drawing.Color.White
        Me.TST2_F30TO34.Location = New System.Drawing.Point(1510, 782)
        Me.TST2_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F30TO34.MaxLength = 20
        Me.TST2_F30TO34.Name = "TST2_F30TO34"
        Me.TST2_F30TO34.ReadOnly = True
        Me.TST2_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F30TO34.TabIndex = 126
        Me.TST2_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F35TO39
        '
        Me.TST2_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F35TO39.BackColor = System.Drawing.Color.White
        Me.TST2_F35TO39.Location = New System.Drawing.Point(1510, 855)
        Me.TST2_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F35TO39.MaxLength = 20
        Me.TST2_F35TO39.Name = "TST2_F35TO39"
        Me.TST2_F35TO39.ReadOnly = True
        Me.TST2_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F35TO39.TabIndex = 142
        Me.TST2_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F40TO44
        '
        Me.TST2_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F40TO44.BackColor = System.Drawing.Color.White
        Me.TST2_F40TO44.Location = New System.Drawing.Point(1510, 928)
        Me.TST2_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F40TO44.MaxLength = 20
        Me.TST2_F40TO44.Name = "TST2_F40TO44"
        Me.TST2_F40TO44.ReadOnly = True
        Me.TST2_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F40TO44.TabIndex = 158
        Me.TST2_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F45TO49
        '
        Me.TST2_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F45TO49.BackColor = System.Drawing.Color.White
        Me.TST2_F45TO49.Location = New System.Drawing.Point(1510, 1001)
        Me.TST2_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F45TO49.MaxLength = 20
        Me.TST2_F45TO49.Name = "TST2_F45TO49"
        Me.TST2_F45TO49.ReadOnly = True
        Me.TST2_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F45TO49.TabIndex = 174
        Me.TST2_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_F50PLUS
        '
        Me.TST2_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_F50PLUS.BackColor = System.Drawing.Color.White
        Me.TST2_F50PLUS.Location = New System.Drawing.Point(1510, 1074)
        Me.TST2_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_F50PLUS.MaxLength = 20
        Me.TST2_F50PLUS.Name = "TST2_F50PLUS"
        Me.TST2_F50PLUS.ReadOnly = True
        Me.TST2_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST2_F50PLUS.TabIndex = 190
        Me.TST2_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_MTOTAL
        '
        Me.TST2_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_MTOTAL.Enabled = False
        Me.TST2_MTOTAL.Location = New System.Drawing.Point(1349, 1147)
        Me.TST2_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_MTOTAL.MaxLength = 20
        Me.TST2_MTOTAL.Name = "TST2_MTOTAL"
        Me.TST2_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST2_MTOTAL.TabIndex = 100837
        Me.TST2_MTOTAL.TabStop = False
        Me.TST2_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label166, 3)
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label166.Location = New System.Drawing.Point(1338, 230)
        Me.Label166.Margin = New System.Windows.Forms.Padding(0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(482, 23)
        Me.Label166.TabIndex = 100836
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(1346, 157)
        Me.Label145.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(144, 72)
        Me.Label145.TabIndex = 100834
        Me.Label145.Text = "Male"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(1507, 157)
        Me.Label151.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(144, 72)
        Me.Label151.TabIndex = 100833
        Me.Label151.Text = "Female"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(1668, 157)
        Me.Label162.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(144, 72)
        Me.Label162.TabIndex = 100835
        Me.Label162.Text = "Total"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label144.Location = New System.Drawing.Point(1821, 1)
        Me.Label144.Margin = New System.Windows.Forms.Padding(0)
        Me.Label144.Name = "Label144"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label144, 16)
        Me.Label144.Size = New System.Drawing.Size(20, 1201)
        Me.Label144.TabIndex = 100832
        '
        'POS_TOTAL
        '
        Me.POS_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL.Enabled = False
        Me.POS_TOTAL.Location = New System.Drawing.Point(1167, 1147)
        Me.POS_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL.MaxLength = 20
        Me.POS_TOTAL.Name = "POS_TOTAL"
        Me.POS_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL.TabIndex = 4127
        Me.POS_TOTAL.TabStop = False
        Me.POS_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_FTOTAL
        '
        Me.POS_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS_FTOTAL.Enabled = False
        Me.POS_FTOTAL.Location = New System.Drawing.Point(1006, 1147)
        Me.POS_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_FTOTAL.MaxLength = 20
        Me.POS_FTOTAL.Name = "POS_FTOTAL"
        Me.POS_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS_FTOTAL.TabIndex = 4126
        Me.POS_FTOTAL.TabStop = False
        Me.POS_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_MTOTAL
        '
        Me.POS_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS_MTOTAL.Enabled = False
        Me.POS_MTOTAL.Location = New System.Drawing.Point(845, 1147)
        Me.POS_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_MTOTAL.MaxLength = 20
        Me.POS_MTOTAL.Name = "POS_MTOTAL"
        Me.POS_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS_MTOTAL.TabIndex = 4125
        Me.POS_MTOTAL.TabStop = False
        Me.POS_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL
        '
        Me.TST_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL.Enabled = False
        Me.TST_TOTAL.Location = New System.Drawing.Point(663, 1147)
        Me.TST_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL.MaxLength = 20
        Me.TST_TOTAL.Name = "TST_TOTAL"
        Me.TST_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL.TabIndex = 4120
        Me.TST_TOTAL.TabStop = False
        Me.TST_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_FTOTAL
        '
        Me.TST_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST_FTOTAL.Enabled = False
        Me.TST_FTOTAL.Location = New System.Drawing.Point(502, 1147)
        Me.TST_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_FTOTAL.MaxLength = 20
        Me.TST_FTOTAL.Name = "TST_FTOTAL"
        Me.TST_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST_FTOTAL.TabIndex = 4119
        Me.TST_FTOTAL.TabStop = False
        Me.TST_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_MTOTAL
        '
        Me.TST_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST_MTOTAL.Enabled = False
        Me.TST_MTOTAL.Location = New System.Drawing.Point(341, 1147)
        Me.TST_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_MTOTAL.MaxLength = 20
        Me.TST_MTOTAL.Name = "TST_MTOTAL"
        Me.TST_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST_MTOTAL.TabIndex = 4118
        Me.TST_MTOTAL.TabStop = False
        Me.TST_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL50PLUS
        '
        Me.POS_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL50PLUS.Enabled = False
        Me.POS_TOTAL50PLUS.Location = New System.Drawing.Point(1167, 1074)
        Me.POS_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL50PLUS.MaxLength = 20
        Me.POS_TOTAL50PLUS.Name = "POS_TOTAL50PLUS"
        Me.POS_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL50PLUS.TabIndex = 4082
        Me.POS_TOTAL50PLUS.TabStop = False
        Me.POS_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F50PLUS
        '
        Me.POS_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F50PLUS.BackColor = System.Drawing.Color.White
        Me.POS_F50PLUS.Location = New System.Drawing.Point(1006, 1074)
        Me.POS_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F50PLUS.MaxLength = 20
        Me.POS_F50PLUS.Name = "POS_F50PLUS"
        Me.POS_F50PLUS.ReadOnly = True
        Me.POS_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS_F50PLUS.TabIndex = 188
        Me.POS_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M50PLUS
        '
        Me.POS_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M50PLUS.BackColor = System.Drawing.Color.White
        Me.POS_M50PLUS.Location = New System.Drawing.Point(845, 1074)
        Me.POS_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M50PLUS.MaxLength = 20
        Me.POS_M50PLUS.Name = "POS_M50PLUS"
        Me.POS_M50PLUS.ReadOnly = True
        Me.POS_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS_M50PLUS.TabIndex = 187
        Me.POS_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL50PLUS
        '
        Me.TST_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL50PLUS.Enabled = False
        Me.TST_TOTAL50PLUS.Location = New System.Drawing.Point(663, 1074)
        Me.TST_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL50PLUS.MaxLength = 20
        Me.TST_TOTAL50PLUS.Name = "TST_TOTAL50PLUS"
        Me.TST_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL50PLUS.TabIndex = 4075
        Me.TST_TOTAL50PLUS.TabStop = False
        Me.TST_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F50PLUS
        '
        Me.TST_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F50PLUS.BackColor = System.Drawing.Color.White
        Me.TST_F50PLUS.Location = New System.Drawing.Point(502, 1074)
        Me.TST_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F50PLUS.MaxLength = 20
        Me.TST_F50PLUS.Name = "TST_F50PLUS"
        Me.TST_F50PLUS.ReadOnly = True
        Me.TST_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST_F50PLUS.TabIndex = 186
        Me.TST_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M50PLUS
        '
        Me.TST_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M50PLUS.BackColor = System.Drawing.Color.White
        Me.TST_M50PLUS.Location = New System.Drawing.Point(341, 1074)
        Me.TST_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M50PLUS.MaxLength = 20
        Me.TST_M50PLUS.Name = "TST_M50PLUS"
        Me.TST_M50PLUS.ReadOnly = True
        Me.TST_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST_M50PLUS.TabIndex = 185
        Me.TST_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL45TO49
        '
        Me.POS_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL45TO49.Enabled = False
        Me.POS_TOTAL45TO49.Location = New System.Drawing.Point(1167, 1001)
        Me.POS_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL45TO49.MaxLength = 20
        Me.POS_TOTAL45TO49.Name = "POS_TOTAL45TO49"
        Me.POS_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL45TO49.TabIndex = 4067
        Me.POS_TOTAL45TO49.TabStop = False
        Me.POS_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F45TO49
        '
        Me.POS_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F45TO49.BackColor = System.Drawing.Color.White
        Me.POS_F45TO49.Location = New System.Drawing.Point(1006, 1001)
        Me.POS_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F45TO49.MaxLength = 20
        Me.POS_F45TO49.Name = "POS_F45TO49"
        Me.POS_F45TO49.ReadOnly = True
        Me.POS_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS_F45TO49.TabIndex = 172
        Me.POS_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M45TO49
        '
        Me.POS_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M45TO49.BackColor = System.Drawing.Color.White
        Me.POS_M45TO49.Location = New System.Drawing.Point(845, 1001)
        Me.POS_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M45TO49.MaxLength = 20
        Me.POS_M45TO49.Name = "POS_M45TO49"
        Me.POS_M45TO49.ReadOnly = True
        Me.POS_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS_M45TO49.TabIndex = 171
        Me.POS_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL45TO49
        '
        Me.TST_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL45TO49.Enabled = False
        Me.TST_TOTAL45TO49.Location = New System.Drawing.Point(663, 1001)
        Me.TST_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL45TO49.MaxLength = 20
        Me.TST_TOTAL45TO49.Name = "TST_TOTAL45TO49"
        Me.TST_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL45TO49.TabIndex = 100831
        Me.TST_TOTAL45TO49.TabStop = False
        Me.TST_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F45TO49
        '
        Me.TST_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F45TO49.BackColor = System.Drawing.Color.White
        Me.TST_F45TO49.Location = New System.Drawing.Point(502, 1001)
        Me.TST_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F45TO49.MaxLength = 20
        Me.TST_F45TO49.Name = "TST_F45TO49"
        Me.TST_F45TO49.ReadOnly = True
        Me.TST_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST_F45TO49.TabIndex = 170
        Me.TST_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M45TO49
        '
        Me.TST_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M45TO49.BackColor = System.Drawing.Color.White
        Me.TST_M45TO49.Location = New System.Drawing.Point(341, 1001)
        Me.TST_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M45TO49.MaxLength = 20
        Me.TST_M45TO49.Name = "TST_M45TO49"
        Me.TST_M45TO49.ReadOnly = True
        Me.TST_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST_M45TO49.TabIndex = 169
        Me.TST_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL40TO44
        '
        Me.POS_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL40TO44.Enabled = False
        Me.POS_TOTAL40TO44.Location = New System.Drawing.Point(1167, 928)
        Me.POS_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL40TO44.MaxLength = 20
        Me.POS_TOTAL40TO44.Name = "POS_TOTAL40TO44"
        Me.POS_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL40TO44.TabIndex = 4052
        Me.POS_TOTAL40TO44.TabStop = False
        Me.POS_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F40TO44
        '
        Me.POS_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F40TO44.BackColor = System.Drawing.Color.White
        Me.POS_F40TO44.Location = New System.Drawing.Point(1006, 928)
        Me.POS_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F40TO44.MaxLength = 20
        Me.POS_F40TO44.Name = "POS_F40TO44"
        Me.POS_F40TO44.ReadOnly = True
        Me.POS_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS_F40TO44.TabIndex = 156
        Me.POS_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M40TO44
        '
        Me.POS_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M40TO44.BackColor = System.Drawing.Color.White
        Me.POS_M40TO44.Location = New System.Drawing.Point(845, 928)
        Me.POS_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M40TO44.MaxLength = 20
        Me.POS_M40TO44.Name = "POS_M40TO44"
        Me.POS_M40TO44.ReadOnly = True
        Me.POS_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS_M40TO44.TabIndex = 155
        Me.POS_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL40TO44
        '
        Me.TST_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL40TO44.Enabled = False
        Me.TST_TOTAL40TO44.Location = New System.Drawing.Point(663, 928)
        Me.TST_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL40TO44.MaxLength = 20
        Me.TST_TOTAL40TO44.Name = "TST_TOTAL40TO44"
        Me.TST_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL40TO44.TabIndex = 4045
        Me.TST_TOTAL40TO44.TabStop = False
        Me.TST_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F40TO44
        '
        Me.TST_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F40TO44.BackColor = System.Drawing.Color.White
        Me.TST_F40TO44.Location = New System.Drawing.Point(502, 928)
        Me.TST_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F40TO44.MaxLength = 20
        Me.TST_F40TO44.Name = "TST_F40TO44"
        Me.TST_F40TO44.ReadOnly = True
        Me.TST_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST_F40TO44.TabIndex = 154
        Me.TST_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M40TO44
        '
        Me.TST_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M40TO44.BackColor = System.Drawing.Color.White
        Me.TST_M40TO44.Location = New System.Drawing.Point(341, 928)
        Me.TST_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M40TO44.MaxLength = 20
        Me.TST_M40TO44.Name = "TST_M40TO44"
        Me.TST_M40TO44.ReadOnly = True
        Me.TST_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST_M40TO44.TabIndex = 153
        Me.TST_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL35TO39
        '
        Me.POS_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL35TO39.Enabled = False
        Me.POS_TOTAL35TO39.Location = New System.Drawing.Point(1167, 855)
        Me.POS_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL35TO39.MaxLength = 20
        Me.POS_TOTAL35TO39.Name = "POS_TOTAL35TO39"
        Me.POS_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL35TO39.TabIndex = 4037
        Me.POS_TOTAL35TO39.TabStop = False
        Me.POS_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F35TO39
        '
        Me.POS_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F35TO39.BackColor = System.Drawing.Color.White
        Me.POS_F35TO39.Location = New System.Drawing.Point(1006, 855)
        Me.POS_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F35TO39.MaxLength = 20
        Me.POS_F35TO39.Name = "POS_F35TO39"
        Me.POS_F35TO39.ReadOnly = True
        Me.POS_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS_F35TO39.TabIndex = 140
        Me.POS_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M35TO39
        '
        Me.POS_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M35TO39.BackColor = System.Drawing.Color.White
        Me.POS_M35TO39.Location = New System.Drawing.Point(845, 855)
        Me.POS_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M35TO39.MaxLength = 20
        Me.POS_M35TO39.Name = "POS_M35TO39"
        Me.POS_M35TO39.ReadOnly = True
        Me.POS_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS_M35TO39.TabIndex = 139
        Me.POS_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL35TO39
        '
        Me.TST_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL35TO39.Enabled = False
        Me.TST_TOTAL35TO39.Location = New System.Drawing.Point(663, 855)
        Me.TST_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL35TO39.MaxLength = 20
        Me.TST_TOTAL35TO39.Name = "TST_TOTAL35TO39"
        Me.TST_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL35TO39.TabIndex = 4030
        Me.TST_TOTAL35TO39.TabStop = False
        Me.TST_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F35TO39
        '
        Me.TST_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F35TO39.BackColor = System.Drawing.Color.White
        Me.TST_F35TO39.Location = New System.Drawing.Point(502, 855)
        Me.TST_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F35TO39.MaxLength = 20
        Me.TST_F35TO39.Name = "TST_F35TO39"
        Me.TST_F35TO39.ReadOnly = True
        Me.TST_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST_F35TO39.TabIndex = 138
        Me.TST_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M35TO39
        '
        Me.TST_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M35TO39.BackColor = System.Drawing.Color.White
        Me.TST_M35TO39.Location = New System.Drawing.Point(341, 855)
        Me.TST_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M35TO39.MaxLength = 20
        Me.TST_M35TO39.Name = "TST_M35TO39"
        Me.TST_M35TO39.ReadOnly = True
        Me.TST_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST_M35TO39.TabIndex = 137
        Me.TST_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL30TO34
        '
        Me.POS_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL30TO34.Enabled = False
        Me.POS_TOTAL30TO34.Location = New System.Drawing.Point(1167, 782)
        Me.POS_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL30TO34.MaxLength = 20
        Me.POS_TOTAL30TO34.Name = "POS_TOTAL30TO34"
        Me.POS_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL30TO34.TabIndex = 4022
        Me.POS_TOTAL30TO34.TabStop = False
        Me.POS_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F30TO34
        '
        Me.POS_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F30TO34.BackColor = System.Drawing.Color.White
        Me.POS_F30TO34.Location = New System.Drawing.Point(1006, 782)
        Me.POS_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F30TO34.MaxLength = 20
        Me.POS_F30TO34.Name = "POS_F30TO34"
        Me.POS_F30TO34.ReadOnly = True
        Me.POS_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS_F30TO34.TabIndex = 124
        Me.POS_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M30TO34
        '
        Me.POS_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M30TO34.BackColor = System.Drawing.Color.White
        Me.POS_M30TO34.Location = New System.Drawing.Point(845, 782)
        Me.POS_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M30TO34.MaxLength = 20
        Me.POS_M30TO34.Name = "POS_M30TO34"
        Me.POS_M30TO34.ReadOnly = True
        Me.POS_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS_M30TO34.TabIndex = 123
        Me.POS_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL30TO34
        '
        Me.TST_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL30TO34.Enabled = False
        Me.TST_TOTAL30TO34.Location = New System.Drawing.Point(663, 782)
        Me.TST_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL30TO34.MaxLength = 20
        Me.TST_TOTAL30TO34.Name = "TST_TOTAL30TO34"
        Me.TST_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL30TO34.TabIndex = 4015
        Me.TST_TOTAL30TO34.TabStop = False
        Me.TST_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F30TO34
        '
        Me.TST_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F30TO34.BackColor = System.Drawing.Color.White
        Me.TST_F30TO34.Location = New System.Drawing.Point(502, 782)
        Me.TST_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F30TO34.MaxLength = 20
        Me.TST_F30TO34.Name = "TST_F30TO34"
        Me.TST_F30TO34.ReadOnly = True
        Me.TST_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST_F30TO34.TabIndex = 122
        Me.TST_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M30TO34
        '
        Me.TST_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M30TO34.BackColor = System.Drawing.Color.White
        Me.TST_M30TO34.Location = New System.Drawing.Point(341, 782)
        Me.TST_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M30TO34.MaxLength = 20
        Me.TST_M30TO34.Name = "TST_M30TO34"
        Me.TST_M30TO34.ReadOnly = True
        Me.TST_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST_M30TO34.TabIndex = 121
        Me.TST_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL25TO29
        '
        Me.POS_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL25TO29.Enabled = False
        Me.POS_TOTAL25TO29.Location = New System.Drawing.Point(1167, 709)
        Me.POS_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL25TO29.MaxLength = 20
        Me.POS_TOTAL25TO29.Name = "POS_TOTAL25TO29"
        Me.POS_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL25TO29.TabIndex = 4007
        Me.POS_TOTAL25TO29.TabStop = False
        Me.POS_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F25TO29
        '
        Me.POS_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F25TO29.BackColor = System.Drawing.Color.White
        Me.POS_F25TO29.Location = New System.Drawing.Point(1006, 709)
        Me.POS_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F25TO29.MaxLength = 20
        Me.POS_F25TO29.Name = "POS_F25TO29"
        Me.POS_F25TO29.ReadOnly = True
        Me.POS_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS_F25TO29.TabIndex = 108
        Me.POS_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M25TO29
        '
        Me.POS_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M25TO29.BackColor = System.Drawing.Color.White
        Me.POS_M25TO29.Location = New System.Drawing.Point(845, 709)
        Me.POS_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M25TO29.MaxLength = 20
        Me.POS_M25TO29.Name = "POS_M25TO29"
        Me.POS_M25TO29.ReadOnly = True
        Me.POS_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS_M25TO29.TabIndex = 107
        Me.POS_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL25TO29
        '
        Me.TST_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL25TO29.Enabled = False
        Me.TST_TOTAL25TO29.Location = New System.Drawing.Point(663, 709)
        Me.TST_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL25TO29.MaxLength = 20
        Me.TST_TOTAL25TO29.Name = "TST_TOTAL25TO29"
        Me.TST_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL25TO29.TabIndex = 4000
        Me.TST_TOTAL25TO29.TabStop = False
        Me.TST_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F25TO29
        '
        Me.TST_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F25TO29.BackColor = System.Drawing.Color.White
        Me.TST_F25TO29.Location = New System.Drawing.Point(502, 709)
        Me.TST_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F25TO29.MaxLength = 20
        Me.TST_F25TO29.Name = "TST_F25TO29"
        Me.TST_F25TO29.ReadOnly = True
        Me.TST_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST_F25TO29.TabIndex = 106
        Me.TST_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M25TO29
        '
        Me.TST_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M25TO29.BackColor = System.Drawing.Color.White
        Me.TST_M25TO29.Location = New System.Drawing.Point(341, 709)
        Me.TST_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M25TO29.MaxLength = 20
        Me.TST_M25TO29.Name = "TST_M25TO29"
        Me.TST_M25TO29.ReadOnly = True
        Me.TST_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST_M25TO29.TabIndex = 105
        Me.TST_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL20TO24
        '
        Me.POS_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL20TO24.Enabled = False
        Me.POS_TOTAL20TO24.Location = New System.Drawing.Point(1167, 636)
        Me.POS_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL20TO24.MaxLength = 20
        Me.POS_TOTAL20TO24.Name = "POS_TOTAL20TO24"
        Me.POS_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL20TO24.TabIndex = 3992
        Me.POS_TOTAL20TO24.TabStop = False
        Me.POS_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F20TO24
        '
        Me.POS_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F20TO24.BackColor = System.Drawing.Color.White
        Me.POS_F20TO24.Location = New System.Drawing.Point(1006, 636)
        Me.POS_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F20TO24.MaxLength = 20
        Me.POS_F20TO24.Name = "POS_F20TO24"
        Me.POS_F20TO24.ReadOnly = True
        Me.POS_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS_F20TO24.TabIndex = 92
        Me.POS_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M20TO24
        '
        Me.POS_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M20TO24.BackColor = System.Drawing.Color.White
        Me.POS_M20TO24.Location = New System.Drawing.Point(845, 636)
        Me.POS_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M20TO24.MaxLength = 20
        Me.POS_M20TO24.Name = "POS_M20TO24"
        Me.POS_M20TO24.ReadOnly = True
        Me.POS_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS_M20TO24.TabIndex = 91
        Me.POS_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL20TO24
        '
        Me.TST_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL20TO24.Enabled = False
        Me.TST_TOTAL20TO24.Location = New System.Drawing.Point(663, 636)
        Me.TST_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL20TO24.MaxLength = 20
        Me.TST_TOTAL20TO24.Name = "TST_TOTAL20TO24"
        Me.TST_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL20TO24.TabIndex = 3985
        Me.TST_TOTAL20TO24.TabStop = False
        Me.TST_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F20TO24
        '
        Me.TST_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F20TO24.BackColor = System.Drawing.Color.White
        Me.TST_F20TO24.Location = New System.Drawing.Point(502, 636)
        Me.TST_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F20TO24.MaxLength = 20
        Me.TST_F20TO24.Name = "TST_F20TO24"
        Me.TST_F20TO24.ReadOnly = True
        Me.TST_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST_F20TO24.TabIndex = 90
        Me.TST_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M20TO24
        '
        Me.TST_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M20TO24.BackColor = System.Drawing.Color.White
        Me.TST_M20TO24.Location = New System.Drawing.Point(341, 636)
        Me.TST_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M20TO24.MaxLength = 20
        Me.TST_M20TO24.Name = "TST_M20TO24"
        Me.TST_M20TO24.ReadOnly = True
        Me.TST_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST_M20TO24.TabIndex = 89
        Me.TST_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL15TO19
        '
        Me.POS_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL15TO19.Enabled = False
        Me.POS_TOTAL15TO19.Location = New System.Drawing.Point(1167, 563)
        Me.POS_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL15TO19.MaxLength = 20
        Me.POS_TOTAL15TO19.Name = "POS_TOTAL15TO19"
        Me.POS_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL15TO19.TabIndex = 3977
        Me.POS_TOTAL15TO19.TabStop = False
        Me.POS_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F15TO19
        '
        Me.POS_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F15TO19.BackColor = System.Drawing.Color.White
        Me.POS_F15TO19.Location = New System.Drawing.Point(1006, 563)
        Me.POS_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F15TO19.MaxLength = 20
        Me.POS_F15TO19.Name = "POS_F15TO19"
        Me.POS_F15TO19.ReadOnly = True
        Me.POS_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS_F15TO19.TabIndex = 76
        Me.POS_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M15TO19
        '
        Me.POS_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M15TO19.BackColor = System.Drawing.Color.White
        Me.POS_M15TO19.Location = New System.Drawing.Point(845, 563)
        Me.POS_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M15TO19.MaxLength = 20
        Me.POS_M15TO19.Name = "POS_M15TO19"
        Me.POS_M15TO19.ReadOnly = True
        Me.POS_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS_M15TO19.TabIndex = 75
        Me.POS_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL15TO19
        '
        Me.TST_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL15TO19.Enabled = False
        Me.TST_TOTAL15TO19.Location = New System.Drawing.Point(663, 563)
        Me.TST_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL15TO19.MaxLength = 20
        Me.TST_TOTAL15TO19.Name = "TST_TOTAL15TO19"
        Me.TST_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL15TO19.TabIndex = 3970
        Me.TST_TOTAL15TO19.TabStop = False
        Me.TST_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F15TO19
        '
        Me.TST_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F15TO19.BackColor = System.Drawing.Color.White
        Me.TST_F15TO19.Location = New System.Drawing.Point(502, 563)
        Me.TST_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F15TO19.MaxLength = 20
        Me.TST_F15TO19.Name = "TST_F15TO19"
        Me.TST_F15TO19.ReadOnly = True
        Me.TST_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST_F15TO19.TabIndex = 74
        Me.TST_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M15TO19
        '
        Me.TST_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M15TO19.BackColor = System.Drawing.Color.White
        Me.TST_M15TO19.Location = New System.Drawing.Point(341, 563)
        Me.TST_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M15TO19.MaxLength = 20
        Me.TST_M15TO19.Name = "TST_M15TO19"
        Me.TST_M15TO19.ReadOnly = True
        Me.TST_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST_M15TO19.TabIndex = 73
        Me.TST_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL10TO14
        '
        Me.POS_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL10TO14.Enabled = False
        Me.POS_TOTAL10TO14.Location = New System.Drawing.Point(1167, 490)
        Me.POS_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL10TO14.MaxLength = 20
        Me.POS_TOTAL10TO14.Name = "POS_TOTAL10TO14"
        Me.POS_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL10TO14.TabIndex = 3962
        Me.POS_TOTAL10TO14.TabStop = False
        Me.POS_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F10TO14
        '
        Me.POS_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F10TO14.BackColor = System.Drawing.Color.White
        Me.POS_F10TO14.Location = New System.Drawing.Point(1006, 490)
    End Sub

End Class
