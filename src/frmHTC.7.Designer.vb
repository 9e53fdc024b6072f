Partial Class frmHTC
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'KPOS_TOTAL45TO49
        '
        Me.KPOS_TOTAL45TO49.Name = "KPOS_TOTAL45TO49"
        Me.KPOS_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL45TO49.TabIndex = 100831
        Me.KPOS_TOTAL45TO49.TabStop = False
        Me.KPOS_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F45TO49
        '
        Me.OFF_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F45TO49.Location = New System.Drawing.Point(502, 1001)
        Me.OFF_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F45TO49.MaxLength = 20
        Me.OFF_F45TO49.Name = "OFF_F45TO49"
        Me.OFF_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F45TO49.TabIndex = 162
        Me.OFF_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F45TO49
        '
        Me.KPOS_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F45TO49.Location = New System.Drawing.Point(2014, 1001)
        Me.KPOS_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F45TO49.MaxLength = 20
        Me.KPOS_F45TO49.Name = "KPOS_F45TO49"
        Me.KPOS_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F45TO49.TabIndex = 168
        Me.KPOS_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M45TO49
        '
        Me.OFF_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M45TO49.Location = New System.Drawing.Point(341, 1001)
        Me.OFF_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M45TO49.MaxLength = 20
        Me.OFF_M45TO49.Name = "OFF_M45TO49"
        Me.OFF_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M45TO49.TabIndex = 161
        Me.OFF_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M45TO49
        '
        Me.KPOS_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M45TO49.Location = New System.Drawing.Point(1853, 1001)
        Me.KPOS_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M45TO49.MaxLength = 20
        Me.KPOS_M45TO49.Name = "KPOS_M45TO49"
        Me.KPOS_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M45TO49.TabIndex = 167
        Me.KPOS_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL50PLUS
        '
        Me.OFF_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL50PLUS.Enabled = False
        Me.OFF_TOTAL50PLUS.Location = New System.Drawing.Point(663, 1074)
        Me.OFF_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL50PLUS.MaxLength = 20
        Me.OFF_TOTAL50PLUS.Name = "OFF_TOTAL50PLUS"
        Me.OFF_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL50PLUS.TabIndex = 100877
        Me.OFF_TOTAL50PLUS.TabStop = False
        Me.OFF_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL50PLUS
        '
        Me.KPOS_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL50PLUS.Enabled = False
        Me.KPOS_TOTAL50PLUS.Location = New System.Drawing.Point(2175, 1074)
        Me.KPOS_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL50PLUS.MaxLength = 20
        Me.KPOS_TOTAL50PLUS.Name = "KPOS_TOTAL50PLUS"
        Me.KPOS_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL50PLUS.TabIndex = 4075
        Me.KPOS_TOTAL50PLUS.TabStop = False
        Me.KPOS_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F50PLUS
        '
        Me.OFF_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F50PLUS.Location = New System.Drawing.Point(502, 1074)
        Me.OFF_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F50PLUS.MaxLength = 20
        Me.OFF_F50PLUS.Name = "OFF_F50PLUS"
        Me.OFF_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F50PLUS.TabIndex = 178
        Me.OFF_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F50PLUS
        '
        Me.KPOS_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F50PLUS.Location = New System.Drawing.Point(2014, 1074)
        Me.KPOS_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F50PLUS.MaxLength = 20
        Me.KPOS_F50PLUS.Name = "KPOS_F50PLUS"
        Me.KPOS_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F50PLUS.TabIndex = 184
        Me.KPOS_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M50PLUS
        '
        Me.OFF_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M50PLUS.Location = New System.Drawing.Point(341, 1074)
        Me.OFF_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M50PLUS.MaxLength = 20
        Me.OFF_M50PLUS.Name = "OFF_M50PLUS"
        Me.OFF_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M50PLUS.TabIndex = 177
        Me.OFF_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M50PLUS
        '
        Me.KPOS_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M50PLUS.Location = New System.Drawing.Point(1853, 1074)
        Me.KPOS_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M50PLUS.MaxLength = 20
        Me.KPOS_M50PLUS.Name = "KPOS_M50PLUS"
        Me.KPOS_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M50PLUS.TabIndex = 183
        Me.KPOS_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL
        '
        Me.OFF_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL.Enabled = False
        Me.OFF_TOTAL.Location = New System.Drawing.Point(663, 1147)
        Me.OFF_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL.MaxLength = 20
        Me.OFF_TOTAL.Name = "OFF_TOTAL"
        Me.OFF_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL.TabIndex = 100888
        Me.OFF_TOTAL.TabStop = False
        Me.OFF_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL
        '
        Me.KPOS_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL.Enabled = False
        Me.KPOS_TOTAL.Location = New System.Drawing.Point(2175, 1147)
        Me.KPOS_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL.MaxLength = 20
        Me.KPOS_TOTAL.Name = "KPOS_TOTAL"
        Me.KPOS_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL.TabIndex = 4120
        Me.KPOS_TOTAL.TabStop = False
        Me.KPOS_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_FTOTAL
        '
        Me.OFF_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_FTOTAL.Enabled = False
        Me.OFF_FTOTAL.Location = New System.Drawing.Point(502, 1147)
        Me.OFF_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_FTOTAL.MaxLength = 20
        Me.OFF_FTOTAL.Name = "OFF_FTOTAL"
        Me.OFF_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.OFF_FTOTAL.TabIndex = 100889
        Me.OFF_FTOTAL.TabStop = False
        Me.OFF_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_FTOTAL
        '
        Me.KPOS_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_FTOTAL.Enabled = False
        Me.KPOS_FTOTAL.Location = New System.Drawing.Point(2014, 1147)
        Me.KPOS_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_FTOTAL.MaxLength = 20
        Me.KPOS_FTOTAL.Name = "KPOS_FTOTAL"
        Me.KPOS_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_FTOTAL.TabIndex = 4119
        Me.KPOS_FTOTAL.TabStop = False
        Me.KPOS_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_MTOTAL
        '
        Me.OFF_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_MTOTAL.Enabled = False
        Me.OFF_MTOTAL.Location = New System.Drawing.Point(341, 1147)
        Me.OFF_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_MTOTAL.MaxLength = 20
        Me.OFF_MTOTAL.Name = "OFF_MTOTAL"
        Me.OFF_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.OFF_MTOTAL.TabIndex = 100876
        Me.OFF_MTOTAL.TabStop = False
        Me.OFF_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_MTOTAL
        '
        Me.KPOS_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_MTOTAL.Enabled = False
        Me.KPOS_MTOTAL.Location = New System.Drawing.Point(1853, 1147)
        Me.KPOS_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_MTOTAL.MaxLength = 20
        Me.KPOS_MTOTAL.Name = "KPOS_MTOTAL"
        Me.KPOS_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_MTOTAL.TabIndex = 4118
        Me.KPOS_MTOTAL.TabStop = False
        Me.KPOS_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL30TO34
        '
        Me.ACC_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL30TO34.Enabled = False
        Me.ACC_TOTAL30TO34.Location = New System.Drawing.Point(1167, 790)
        Me.ACC_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL30TO34.MaxLength = 20
        Me.ACC_TOTAL30TO34.Name = "ACC_TOTAL30TO34"
        Me.ACC_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL30TO34.TabIndex = 100840
        Me.ACC_TOTAL30TO34.TabStop = False
        Me.ACC_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL30TO34
        '
        Me.CON_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL30TO34.Enabled = False
        Me.CON_TOTAL30TO34.Location = New System.Drawing.Point(1670, 790)
        Me.CON_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL30TO34.MaxLength = 20
        Me.CON_TOTAL30TO34.Name = "CON_TOTAL30TO34"
        Me.CON_TOTAL30TO34.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL30TO34.TabIndex = 4022
        Me.CON_TOTAL30TO34.TabStop = False
        Me.CON_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F30TO34
        '
        Me.ACC_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F30TO34.Location = New System.Drawing.Point(1006, 790)
        Me.ACC_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F30TO34.MaxLength = 20
        Me.ACC_F30TO34.Name = "ACC_F30TO34"
        Me.ACC_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F30TO34.TabIndex = 116
        Me.ACC_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F30TO34
        '
        Me.CON_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F30TO34.Location = New System.Drawing.Point(1510, 790)
        Me.CON_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F30TO34.MaxLength = 20
        Me.CON_F30TO34.Name = "CON_F30TO34"
        Me.CON_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.CON_F30TO34.TabIndex = 118
        Me.CON_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M30TO34
        '
        Me.ACC_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M30TO34.Location = New System.Drawing.Point(845, 790)
        Me.ACC_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M30TO34.MaxLength = 20
        Me.ACC_M30TO34.Name = "ACC_M30TO34"
        Me.ACC_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M30TO34.TabIndex = 115
        Me.ACC_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M30TO34
        '
        Me.CON_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M30TO34.Location = New System.Drawing.Point(1349, 790)
        Me.CON_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M30TO34.MaxLength = 20
        Me.CON_M30TO34.Name = "CON_M30TO34"
        Me.CON_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.CON_M30TO34.TabIndex = 117
        Me.CON_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL35TO39
        '
        Me.ACC_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL35TO39.Enabled = False
        Me.ACC_TOTAL35TO39.Location = New System.Drawing.Point(1167, 855)
        Me.ACC_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL35TO39.MaxLength = 20
        Me.ACC_TOTAL35TO39.Name = "ACC_TOTAL35TO39"
        Me.ACC_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL35TO39.TabIndex = 100839
        Me.ACC_TOTAL35TO39.TabStop = False
        Me.ACC_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL35TO39
        '
        Me.CON_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL35TO39.Enabled = False
        Me.CON_TOTAL35TO39.Location = New System.Drawing.Point(1670, 855)
        Me.CON_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL35TO39.MaxLength = 20
        Me.CON_TOTAL35TO39.Name = "CON_TOTAL35TO39"
        Me.CON_TOTAL35TO39.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL35TO39.TabIndex = 4037
        Me.CON_TOTAL35TO39.TabStop = False
        Me.CON_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F35TO39
        '
        Me.ACC_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F35TO39.Location = New System.Drawing.Point(1006, 855)
        Me.ACC_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F35TO39.MaxLength = 20
        Me.ACC_F35TO39.Name = "ACC_F35TO39"
        Me.ACC_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F35TO39.TabIndex = 132
        Me.ACC_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F35TO39
        '
        Me.CON_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F35TO39.Location = New System.Drawing.Point(1510, 855)
        Me.CON_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F35TO39.MaxLength = 20
        Me.CON_F35TO39.Name = "CON_F35TO39"
        Me.CON_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.CON_F35TO39.TabIndex = 134
        Me.CON_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M35TO39
        '
        Me.ACC_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M35TO39.Location = New System.Drawing.Point(845, 855)
        Me.ACC_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M35TO39.MaxLength = 20
        Me.ACC_M35TO39.Name = "ACC_M35TO39"
        Me.ACC_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M35TO39.TabIndex = 131
        Me.ACC_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M35TO39
        '
        Me.CON_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M35TO39.Location = New System.Drawing.Point(1349, 855)
        Me.CON_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M35TO39.MaxLength = 20
        Me.CON_M35TO39.Name = "CON_M35TO39"
        Me.CON_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.CON_M35TO39.TabIndex = 133
        Me.CON_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL40TO44
        '
        Me.ACC_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL40TO44.Enabled = False
        Me.ACC_TOTAL40TO44.Location = New System.Drawing.Point(1167, 928)
        Me.ACC_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL40TO44.MaxLength = 20
        Me.ACC_TOTAL40TO44.Name = "ACC_TOTAL40TO44"
        Me.ACC_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL40TO44.TabIndex = 100838
        Me.ACC_TOTAL40TO44.TabStop = False
        Me.ACC_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL40TO44
        '
        Me.CON_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL40TO44.Enabled = False
        Me.CON_TOTAL40TO44.Location = New System.Drawing.Point(1670, 928)
        Me.CON_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL40TO44.MaxLength = 20
        Me.CON_TOTAL40TO44.Name = "CON_TOTAL40TO44"
        Me.CON_TOTAL40TO44.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL40TO44.TabIndex = 4052
        Me.CON_TOTAL40TO44.TabStop = False
        Me.CON_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F40TO44
        '
        Me.ACC_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F40TO44.Location = New System.Drawing.Point(1006, 928)
        Me.ACC_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F40TO44.MaxLength = 20
        Me.ACC_F40TO44.Name = "ACC_F40TO44"
        Me.ACC_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F40TO44.TabIndex = 148
        Me.ACC_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F40TO44
        '
        Me.CON_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F40TO44.Location = New System.Drawing.Point(1510, 928)
        Me.CON_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F40TO44.MaxLength = 20
        Me.CON_F40TO44.Name = "CON_F40TO44"
        Me.CON_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.CON_F40TO44.TabIndex = 150
        Me.CON_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M40TO44
        '
        Me.ACC_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M40TO44.Location = New System.Drawing.Point(845, 928)
        Me.ACC_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M40TO44.MaxLength = 20
        Me.ACC_M40TO44.Name = "ACC_M40TO44"
        Me.ACC_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M40TO44.TabIndex = 147
        Me.ACC_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M40TO44
        '
        Me.CON_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M40TO44.Location = New System.Drawing.Point(1349, 928)
        Me.CON_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M40TO44.MaxLength = 20
        Me.CON_M40TO44.Name = "CON_M40TO44"
        Me.CON_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.CON_M40TO44.TabIndex = 149
        Me.CON_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL45TO49
        '
        Me.ACC_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL45TO49.Enabled = False
        Me.ACC_TOTAL45TO49.Location = New System.Drawing.Point(1167, 1001)
        Me.ACC_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL45TO49.MaxLength = 20
        Me.ACC_TOTAL45TO49.Name = "ACC_TOTAL45TO49"
        Me.ACC_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL45TO49.TabIndex = 100837
        Me.ACC_TOTAL45TO49.TabStop = False
        Me.ACC_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL45TO49
        '
        Me.CON_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL45TO49.Enabled = False
        Me.CON_TOTAL45TO49.Location = New System.Drawing.Point(1670, 1001)
        Me.CON_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL45TO49.MaxLength = 20
        Me.CON_TOTAL45TO49.Name = "CON_TOTAL45TO49"
        Me.CON_TOTAL45TO49.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL45TO49.TabIndex = 4067
        Me.CON_TOTAL45TO49.TabStop = False
        Me.CON_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F45TO49
        '
        Me.ACC_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F45TO49.Location = New System.Drawing.Point(1006, 1001)
        Me.ACC_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F45TO49.MaxLength = 20
        Me.ACC_F45TO49.Name = "ACC_F45TO49"
        Me.ACC_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F45TO49.TabIndex = 164
        Me.ACC_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F45TO49
        '
        Me.CON_F45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F45TO49.Location = New System.Drawing.Point(1510, 1001)
        Me.CON_F45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F45TO49.MaxLength = 20
        Me.CON_F45TO49.Name = "CON_F45TO49"
        Me.CON_F45TO49.Size = New System.Drawing.Size(138, 38)
        Me.CON_F45TO49.TabIndex = 166
        Me.CON_F45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M45TO49
        '
        Me.ACC_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M45TO49.Location = New System.Drawing.Point(845, 1001)
        Me.ACC_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M45TO49.MaxLength = 20
        Me.ACC_M45TO49.Name = "ACC_M45TO49"
        Me.ACC_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M45TO49.TabIndex = 163
        Me.ACC_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M45TO49
        '
        Me.CON_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M45TO49.Location = New System.Drawing.Point(1349, 1001)
        Me.CON_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M45TO49.MaxLength = 20
        Me.CON_M45TO49.Name = "CON_M45TO49"
        Me.CON_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.CON_M45TO49.TabIndex = 165
        Me.CON_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL50PLUS
        '
        Me.ACC_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL50PLUS.Enabled = False
        Me.ACC_TOTAL50PLUS.Location = New System.Drawing.Point(1167, 1074)
        Me.ACC_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL50PLUS.MaxLength = 20
        Me.ACC_TOTAL50PLUS.Name = "ACC_TOTAL50PLUS"
        Me.ACC_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL50PLUS.TabIndex = 100836
        Me.ACC_TOTAL50PLUS.TabStop = False
        Me.ACC_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL50PLUS
        '
        Me.CON_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL50PLUS.Enabled = False
        Me.CON_TOTAL50PLUS.Location = New System.Drawing.Point(1670, 1074)
        Me.CON_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL50PLUS.MaxLength = 20
        Me.CON_TOTAL50PLUS.Name = "CON_TOTAL50PLUS"
        Me.CON_TOTAL50PLUS.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL50PLUS.TabIndex = 4082
        Me.CON_TOTAL50PLUS.TabStop = False
        Me.CON_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F50PLUS
        '
        Me.ACC_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F50PLUS.Location = New System.Drawing.Point(1006, 1074)
        Me.ACC_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F50PLUS.MaxLength = 20
        Me.ACC_F50PLUS.Name = "ACC_F50PLUS"
        Me.ACC_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F50PLUS.TabIndex = 180
        Me.ACC_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F50PLUS
        '
        Me.CON_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F50PLUS.Location = New System.Drawing.Point(1510, 1074)
        Me.CON_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F50PLUS.MaxLength = 20
        Me.CON_F50PLUS.Name = "CON_F50PLUS"
        Me.CON_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.CON_F50PLUS.TabIndex = 182
        Me.CON_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M50PLUS
        '
        Me.ACC_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M50PLUS.Location = New System.Drawing.Point(845, 1074)
        Me.ACC_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M50PLUS.MaxLength = 20
        Me.ACC_M50PLUS.Name = "ACC_M50PLUS"
        Me.ACC_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M50PLUS.TabIndex = 179
        Me.ACC_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M50PLUS
        '
        Me.CON_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M50PLUS.Location = New System.Drawing.Point(1349, 1074)
        Me.CON_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M50PLUS.MaxLength = 20
        Me.CON_M50PLUS.Name = "CON_M50PLUS"
        Me.CON_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.CON_M50PLUS.TabIndex = 181
        Me.CON_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL
        '
        Me.ACC_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL.Enabled = False
        Me.ACC_TOTAL.Location = New System.Drawing.Point(1167, 1147)
        Me.ACC_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL.MaxLength = 20
        Me.ACC_TOTAL.Name = "ACC_TOTAL"
        Me.ACC_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL.TabIndex = 100835
        Me.ACC_TOTAL.TabStop = False
        Me.ACC_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL
        '
        Me.CON_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL.Enabled = False
        Me.CON_TOTAL.Location = New System.Drawing.Point(1670, 1147)
        Me.CON_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL.MaxLength = 20
        Me.CON_TOTAL.Name = "CON_TOTAL"
        Me.CON_TOTAL.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL.TabIndex = 4127
        Me.CON_TOTAL.TabStop = False
        Me.CON_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_FTOTAL
        '
        Me.ACC_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_FTOTAL.Enabled = False
        Me.ACC_FTOTAL.Location = New System.Drawing.Point(1006, 1147)
        Me.ACC_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_FTOTAL.MaxLength = 20
        Me.ACC_FTOTAL.Name = "ACC_FTOTAL"
        Me.ACC_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.ACC_FTOTAL.TabIndex = 100848
        Me.ACC_FTOTAL.TabStop = False
        Me.ACC_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_FTOTAL
        '
        Me.CON_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.CON_FTOTAL.Enabled = False
        Me.CON_FTOTAL.Location = New System.Drawing.Point(1510, 1147)
        Me.CON_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_FTOTAL.MaxLength = 20
        Me.CON_FTOTAL.Name = "CON_FTOTAL"
        Me.CON_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.CON_FTOTAL.TabIndex = 4126
        Me.CON_FTOTAL.TabStop = False
        Me.CON_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_MTOTAL
        '
        Me.ACC_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_MTOTAL.Enabled = False
        Me.ACC_MTOTAL.Location = New System.Drawing.Point(845, 1147)
        Me.ACC_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_MTOTAL.MaxLength = 20
        Me.ACC_MTOTAL.Name = "ACC_MTOTAL"
        Me.ACC_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.ACC_MTOTAL.TabIndex = 100849
        Me.ACC_MTOTAL.TabStop = False
        Me.ACC_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_MTOTAL
        '
        Me.CON_MTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_MTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.CON_MTOTAL.Enabled = False
        Me.CON_MTOTAL.Location = New System.Drawing.Point(1349, 1147)
        Me.CON_MTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_MTOTAL.MaxLength = 20
        Me.CON_MTOTAL.Name = "CON_MTOTAL"
        Me.CON_MTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.CON_MTOTAL.TabIndex = 4125
        Me.CON_MTOTAL.TabStop = False
        Me.CON_MTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.POSID1)
        Me.Panel3.Controls.Add(Me.CTC2DB)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.ComboPOS)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Location = New System.Drawing.Point(6, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(2592, 196)
        Me.Panel3.TabIndex = 42
        '
        'POSID1
        '
        Me.POSID1.AutoSize = True
        Me.POSID1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.POSID1.Location = New System.Drawing.Point(1356, 112)
        Me.POSID1.Name = "POSID1"
        Me.POSID1.Size = New System.Drawing.Size(0, 32)
        Me.POSID1.TabIndex = 40
        '
        'CTC2DB
        '
        Me.CTC2DB.Location = New System.Drawing.Point(2318, 79)
        Me.CTC2DB.Margin = New System.Windows.Forms.Padding(6)
        Me.CTC2DB.Name = "CTC2DB"
        Me.CTC2DB.Size = New System.Drawing.Size(152, 85)
        Me.CTC2DB.TabIndex = 39
        Me.CTC2DB.Text = "CTC2"
        Me.CTC2DB.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(1518, -2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(8)
        Me.GroupBox2.Size = New System.Drawing.Size(426, 186)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(168, 43)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(220, 44)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2016", "2015", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(168, 114)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(222, 44)
        Me.ComboYear.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(46, 124)
        Me.Label3.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 36)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 50)
        Me.Label4.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 36)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Month"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(742, 35)
        Me.Label5.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 36)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Facility"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(1338, 45)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(8)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(128, 31)
        Me.txtFacilityID.TabIndex = 35
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(870, 29)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(458, 44)
        Me.ComboFacility.TabIndex = 30
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(16, -2)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(8)
        Me.GroupBox3.Size = New System.Drawing.Size(616, 167)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(496, 116)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(8)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(78, 31)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(496, 50)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(8)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(78, 31)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(174, 105)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(316, 44)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(174, 39)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(316, 44)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 112)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 36)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 36)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'ComboPOS
        '
        Me.ComboPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPOS.FormattingEnabled = True
        Me.ComboPOS.Items.AddRange(New Object() {"80"})
        Me.ComboPOS.Location = New System.Drawing.Point(866, 105)
        Me.ComboPOS.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboPOS.Name = "ComboPOS"
        Me.ComboPOS.Size = New System.Drawing.Size(458, 44)
        Me.ComboPOS.TabIndex = 36
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(738, 112)
        Me.Label49.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 36)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "POS"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = """*.mdb|*.mdb|All Files|*.*"""
        '
        'frmHTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(2561, 1066)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(8)
        Me.Name = "frmHTC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmHTC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.HTS.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
