Partial Class frmHTC
    Inherits System.Windows.Forms.Form


    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.OFF_ML1.Size = New System.Drawing.Size(138, 38)
        Me.OFF_ML1.TabIndex = 1
        Me.OFF_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_ML1
        '
        Me.KPOS_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_ML1.Location = New System.Drawing.Point(1853, 271)
        Me.KPOS_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_ML1.MaxLength = 20
        Me.KPOS_ML1.Name = "KPOS_ML1"
        Me.KPOS_ML1.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_ML1.TabIndex = 7
        Me.KPOS_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL1TO4
        '
        Me.OFF_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL1TO4.Enabled = False
        Me.OFF_TOTAL1TO4.Location = New System.Drawing.Point(663, 344)
        Me.OFF_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL1TO4.MaxLength = 20
        Me.OFF_TOTAL1TO4.Name = "OFF_TOTAL1TO4"
        Me.OFF_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL1TO4.TabIndex = 100887
        Me.OFF_TOTAL1TO4.TabStop = False
        Me.OFF_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL1TO4
        '
        Me.KPOS_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL1TO4.Enabled = False
        Me.KPOS_TOTAL1TO4.Location = New System.Drawing.Point(2175, 344)
        Me.KPOS_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL1TO4.MaxLength = 20
        Me.KPOS_TOTAL1TO4.Name = "KPOS_TOTAL1TO4"
        Me.KPOS_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL1TO4.TabIndex = 100111
        Me.KPOS_TOTAL1TO4.TabStop = False
        Me.KPOS_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F1TO4
        '
        Me.OFF_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F1TO4.Location = New System.Drawing.Point(502, 344)
        Me.OFF_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F1TO4.MaxLength = 20
        Me.OFF_F1TO4.Name = "OFF_F1TO4"
        Me.OFF_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F1TO4.TabIndex = 18
        Me.OFF_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F1TO4
        '
        Me.KPOS_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F1TO4.Location = New System.Drawing.Point(2014, 344)
        Me.KPOS_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F1TO4.MaxLength = 20
        Me.KPOS_F1TO4.Name = "KPOS_F1TO4"
        Me.KPOS_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F1TO4.TabIndex = 24
        Me.KPOS_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M1TO4
        '
        Me.OFF_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M1TO4.Location = New System.Drawing.Point(341, 344)
        Me.OFF_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M1TO4.MaxLength = 20
        Me.OFF_M1TO4.Name = "OFF_M1TO4"
        Me.OFF_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M1TO4.TabIndex = 17
        Me.OFF_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M1TO4
        '
        Me.KPOS_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M1TO4.Location = New System.Drawing.Point(1853, 344)
        Me.KPOS_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M1TO4.MaxLength = 20
        Me.KPOS_M1TO4.Name = "KPOS_M1TO4"
        Me.KPOS_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M1TO4.TabIndex = 23
        Me.KPOS_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL5TO9
        '
        Me.OFF_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL5TO9.Enabled = False
        Me.OFF_TOTAL5TO9.Location = New System.Drawing.Point(663, 417)
        Me.OFF_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL5TO9.MaxLength = 20
        Me.OFF_TOTAL5TO9.Name = "OFF_TOTAL5TO9"
        Me.OFF_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL5TO9.TabIndex = 100886
        Me.OFF_TOTAL5TO9.TabStop = False
        Me.OFF_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL5TO9
        '
        Me.KPOS_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL5TO9.Enabled = False
        Me.KPOS_TOTAL5TO9.Location = New System.Drawing.Point(2175, 417)
        Me.KPOS_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL5TO9.MaxLength = 20
        Me.KPOS_TOTAL5TO9.Name = "KPOS_TOTAL5TO9"
        Me.KPOS_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL5TO9.TabIndex = 3940
        Me.KPOS_TOTAL5TO9.TabStop = False
        Me.KPOS_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F5TO9
        '
        Me.OFF_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F5TO9.Location = New System.Drawing.Point(502, 417)
        Me.OFF_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F5TO9.MaxLength = 20
        Me.OFF_F5TO9.Name = "OFF_F5TO9"
        Me.OFF_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F5TO9.TabIndex = 34
        Me.OFF_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F5TO9
        '
        Me.KPOS_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F5TO9.Location = New System.Drawing.Point(2014, 417)
        Me.KPOS_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F5TO9.MaxLength = 20
        Me.KPOS_F5TO9.Name = "KPOS_F5TO9"
        Me.KPOS_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F5TO9.TabIndex = 40
        Me.KPOS_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M5TO9
        '
        Me.OFF_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M5TO9.Location = New System.Drawing.Point(341, 417)
        Me.OFF_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M5TO9.MaxLength = 20
        Me.OFF_M5TO9.Name = "OFF_M5TO9"
        Me.OFF_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M5TO9.TabIndex = 33
        Me.OFF_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M5TO9
        '
        Me.KPOS_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M5TO9.Location = New System.Drawing.Point(1853, 417)
        Me.KPOS_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M5TO9.MaxLength = 20
        Me.KPOS_M5TO9.Name = "KPOS_M5TO9"
        Me.KPOS_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M5TO9.TabIndex = 39
        Me.KPOS_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL10TO14
        '
        Me.OFF_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL10TO14.Enabled = False
        Me.OFF_TOTAL10TO14.Location = New System.Drawing.Point(663, 490)
        Me.OFF_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL10TO14.MaxLength = 20
        Me.OFF_TOTAL10TO14.Name = "OFF_TOTAL10TO14"
        Me.OFF_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL10TO14.TabIndex = 100885
        Me.OFF_TOTAL10TO14.TabStop = False
        Me.OFF_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL10TO14
        '
        Me.KPOS_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL10TO14.Enabled = False
        Me.KPOS_TOTAL10TO14.Location = New System.Drawing.Point(2175, 490)
        Me.KPOS_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL10TO14.MaxLength = 20
        Me.KPOS_TOTAL10TO14.Name = "KPOS_TOTAL10TO14"
        Me.KPOS_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL10TO14.TabIndex = 3955
        Me.KPOS_TOTAL10TO14.TabStop = False
        Me.KPOS_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F10TO14
        '
        Me.OFF_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F10TO14.Location = New System.Drawing.Point(502, 490)
        Me.OFF_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F10TO14.MaxLength = 20
        Me.OFF_F10TO14.Name = "OFF_F10TO14"
        Me.OFF_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F10TO14.TabIndex = 50
        Me.OFF_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F10TO14
        '
        Me.KPOS_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F10TO14.Location = New System.Drawing.Point(2014, 490)
        Me.KPOS_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F10TO14.MaxLength = 20
        Me.KPOS_F10TO14.Name = "KPOS_F10TO14"
        Me.KPOS_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F10TO14.TabIndex = 56
        Me.KPOS_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M10TO14
        '
        Me.OFF_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M10TO14.Location = New System.Drawing.Point(341, 490)
        Me.OFF_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M10TO14.MaxLength = 20
        Me.OFF_M10TO14.Name = "OFF_M10TO14"
        Me.OFF_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M10TO14.TabIndex = 49
        Me.OFF_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M10TO14
        '
        Me.KPOS_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M10TO14.Location = New System.Drawing.Point(1853, 490)
        Me.KPOS_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M10TO14.MaxLength = 20
        Me.KPOS_M10TO14.Name = "KPOS_M10TO14"
        Me.KPOS_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M10TO14.TabIndex = 55
        Me.KPOS_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL15TO19
        '
        Me.OFF_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL15TO19.Enabled = False
        Me.OFF_TOTAL15TO19.Location = New System.Drawing.Point(663, 563)
        Me.OFF_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL15TO19.MaxLength = 20
        Me.OFF_TOTAL15TO19.Name = "OFF_TOTAL15TO19"
        Me.OFF_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL15TO19.TabIndex = 100884
        Me.OFF_TOTAL15TO19.TabStop = False
        Me.OFF_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL15TO19
        '
        Me.KPOS_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL15TO19.Enabled = False
        Me.KPOS_TOTAL15TO19.Location = New System.Drawing.Point(2175, 563)
        Me.KPOS_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL15TO19.MaxLength = 20
        Me.KPOS_TOTAL15TO19.Name = "KPOS_TOTAL15TO19"
        Me.KPOS_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL15TO19.TabIndex = 3970
        Me.KPOS_TOTAL15TO19.TabStop = False
        Me.KPOS_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F15TO19
        '
        Me.OFF_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F15TO19.Location = New System.Drawing.Point(502, 563)
        Me.OFF_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F15TO19.MaxLength = 20
        Me.OFF_F15TO19.Name = "OFF_F15TO19"
        Me.OFF_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F15TO19.TabIndex = 66
        Me.OFF_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F15TO19
        '
        Me.KPOS_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F15TO19.Location = New System.Drawing.Point(2014, 563)
        Me.KPOS_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F15TO19.MaxLength = 20
        Me.KPOS_F15TO19.Name = "KPOS_F15TO19"
        Me.KPOS_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F15TO19.TabIndex = 72
        Me.KPOS_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M15TO19
        '
        Me.OFF_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M15TO19.Location = New System.Drawing.Point(341, 563)
        Me.OFF_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M15TO19.MaxLength = 20
        Me.OFF_M15TO19.Name = "OFF_M15TO19"
        Me.OFF_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M15TO19.TabIndex = 65
        Me.OFF_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M15TO19
        '
        Me.KPOS_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M15TO19.Location = New System.Drawing.Point(1853, 563)
        Me.KPOS_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M15TO19.MaxLength = 20
        Me.KPOS_M15TO19.Name = "KPOS_M15TO19"
        Me.KPOS_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M15TO19.TabIndex = 71
        Me.KPOS_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL20TO24
        '
        Me.OFF_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL20TO24.Enabled = False
        Me.OFF_TOTAL20TO24.Location = New System.Drawing.Point(663, 636)
        Me.OFF_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL20TO24.MaxLength = 20
        Me.OFF_TOTAL20TO24.Name = "OFF_TOTAL20TO24"
        Me.OFF_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL20TO24.TabIndex = 100883
        Me.OFF_TOTAL20TO24.TabStop = False
        Me.OFF_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL20TO24
        '
        Me.KPOS_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL20TO24.Enabled = False
        Me.KPOS_TOTAL20TO24.Location = New System.Drawing.Point(2175, 636)
        Me.KPOS_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL20TO24.MaxLength = 20
        Me.KPOS_TOTAL20TO24.Name = "KPOS_TOTAL20TO24"
        Me.KPOS_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL20TO24.TabIndex = 3985
        Me.KPOS_TOTAL20TO24.TabStop = False
        Me.KPOS_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F20TO24
        '
        Me.OFF_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F20TO24.Location = New System.Drawing.Point(502, 636)
        Me.OFF_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F20TO24.MaxLength = 20
        Me.OFF_F20TO24.Name = "OFF_F20TO24"
        Me.OFF_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F20TO24.TabIndex = 82
        Me.OFF_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F20TO24
        '
        Me.KPOS_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F20TO24.Location = New System.Drawing.Point(2014, 636)
        Me.KPOS_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F20TO24.MaxLength = 20
        Me.KPOS_F20TO24.Name = "KPOS_F20TO24"
        Me.KPOS_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F20TO24.TabIndex = 88
        Me.KPOS_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M20TO24
        '
        Me.OFF_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M20TO24.Location = New System.Drawing.Point(341, 636)
        Me.OFF_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M20TO24.MaxLength = 20
        Me.OFF_M20TO24.Name = "OFF_M20TO24"
        Me.OFF_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M20TO24.TabIndex = 81
        Me.OFF_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M20TO24
        '
        Me.KPOS_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M20TO24.Location = New System.Drawing.Point(1853, 636)
        Me.KPOS_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M20TO24.MaxLength = 20
        Me.KPOS_M20TO24.Name = "KPOS_M20TO24"
        Me.KPOS_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M20TO24.TabIndex = 87
        Me.KPOS_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL25TO29
        '
        Me.OFF_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL25TO29.Enabled = False
        Me.OFF_TOTAL25TO29.Location = New System.Drawing.Point(663, 717)
        Me.OFF_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL25TO29.MaxLength = 20
        Me.OFF_TOTAL25TO29.Name = "OFF_TOTAL25TO29"
        Me.OFF_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL25TO29.TabIndex = 100882
        Me.OFF_TOTAL25TO29.TabStop = False
        Me.OFF_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL25TO29
        '
        Me.KPOS_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL25TO29.Enabled = False
        Me.KPOS_TOTAL25TO29.Location = New System.Drawing.Point(2175, 717)
        Me.KPOS_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL25TO29.MaxLength = 20
        Me.KPOS_TOTAL25TO29.Name = "KPOS_TOTAL25TO29"
        Me.KPOS_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL25TO29.TabIndex = 4000
        Me.KPOS_TOTAL25TO29.TabStop = False
        Me.KPOS_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F25TO29
        '
        Me.OFF_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F25TO29.Location = New System.Drawing.Point(502, 717)
        Me.OFF_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F25TO29.MaxLength = 20
        Me.OFF_F25TO29.Name = "OFF_F25TO29"
        Me.OFF_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F25TO29.TabIndex = 98
        Me.OFF_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F25TO29
        '
        Me.KPOS_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F25TO29.Location = New System.Drawing.Point(2014, 717)
        Me.KPOS_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F25TO29.MaxLength = 20
        Me.KPOS_F25TO29.Name = "KPOS_F25TO29"
        Me.KPOS_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F25TO29.TabIndex = 104
        Me.KPOS_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M25TO29
        '
        Me.OFF_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M25TO29.Location = New System.Drawing.Point(341, 717)
        Me.OFF_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M25TO29.MaxLength = 20
        Me.OFF_M25TO29.Name = "OFF_M25TO29"
        Me.OFF_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M25TO29.TabIndex = 97
        Me.OFF_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M25TO29
        '
        Me.KPOS_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M25TO29.Location = New System.Drawing.Point(1853, 717)
        Me.KPOS_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M25TO29.MaxLength = 20
        Me.KPOS_M25TO29.Name = "KPOS_M25TO29"
        Me.KPOS_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M25TO29.TabIndex = 103
        Me.KPOS_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTALL1
        '
        Me.ACC_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTALL1.Enabled = False
        Me.ACC_TOTALL1.Location = New System.Drawing.Point(1167, 271)
        Me.ACC_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTALL1.MaxLength = 20
        Me.ACC_TOTALL1.Name = "ACC_TOTALL1"
        Me.ACC_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTALL1.TabIndex = 100847
        Me.ACC_TOTALL1.TabStop = False
        Me.ACC_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTALL1
        '
        Me.CON_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTALL1.Enabled = False
        Me.CON_TOTALL1.Location = New System.Drawing.Point(1670, 271)
        Me.CON_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTALL1.MaxLength = 20
        Me.CON_TOTALL1.Name = "CON_TOTALL1"
        Me.CON_TOTALL1.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTALL1.TabIndex = 3917
        Me.CON_TOTALL1.TabStop = False
        Me.CON_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_FL1
        '
        Me.ACC_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_FL1.Location = New System.Drawing.Point(1006, 271)
        Me.ACC_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_FL1.MaxLength = 20
        Me.ACC_FL1.Name = "ACC_FL1"
        Me.ACC_FL1.Size = New System.Drawing.Size(138, 38)
        Me.ACC_FL1.TabIndex = 4
        Me.ACC_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_FL1
        '
        Me.CON_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_FL1.Location = New System.Drawing.Point(1510, 271)
        Me.CON_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_FL1.MaxLength = 20
        Me.CON_FL1.Name = "CON_FL1"
        Me.CON_FL1.Size = New System.Drawing.Size(138, 38)
        Me.CON_FL1.TabIndex = 6
        Me.CON_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_ML1
        '
        Me.ACC_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_ML1.Location = New System.Drawing.Point(845, 271)
        Me.ACC_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_ML1.MaxLength = 20
        Me.ACC_ML1.Name = "ACC_ML1"
        Me.ACC_ML1.Size = New System.Drawing.Size(138, 38)
        Me.ACC_ML1.TabIndex = 3
        Me.ACC_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_ML1
        '
        Me.CON_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_ML1.Location = New System.Drawing.Point(1349, 271)
        Me.CON_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_ML1.MaxLength = 20
        Me.CON_ML1.Name = "CON_ML1"
        Me.CON_ML1.Size = New System.Drawing.Size(138, 38)
        Me.CON_ML1.TabIndex = 5
        Me.CON_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL1TO4
        '
        Me.ACC_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL1TO4.Enabled = False
        Me.ACC_TOTAL1TO4.Location = New System.Drawing.Point(1167, 344)
        Me.ACC_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL1TO4.MaxLength = 20
        Me.ACC_TOTAL1TO4.Name = "ACC_TOTAL1TO4"
        Me.ACC_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL1TO4.TabIndex = 100846
        Me.ACC_TOTAL1TO4.TabStop = False
        Me.ACC_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL1TO4
        '
        Me.CON_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL1TO4.Enabled = False
        Me.CON_TOTAL1TO4.Location = New System.Drawing.Point(1670, 344)
        Me.CON_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL1TO4.MaxLength = 20
        Me.CON_TOTAL1TO4.Name = "CON_TOTAL1TO4"
        Me.CON_TOTAL1TO4.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL1TO4.TabIndex = 3932
        Me.CON_TOTAL1TO4.TabStop = False
        Me.CON_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F1TO4
        '
        Me.ACC_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F1TO4.Location = New System.Drawing.Point(1006, 344)
        Me.ACC_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F1TO4.MaxLength = 20
        Me.ACC_F1TO4.Name = "ACC_F1TO4"
        Me.ACC_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F1TO4.TabIndex = 20
        Me.ACC_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F1TO4
        '
        Me.CON_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F1TO4.Location = New System.Drawing.Point(1510, 344)
        Me.CON_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F1TO4.MaxLength = 20
        Me.CON_F1TO4.Name = "CON_F1TO4"
        Me.CON_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.CON_F1TO4.TabIndex = 22
        Me.CON_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M1TO4
        '
        Me.ACC_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M1TO4.Location = New System.Drawing.Point(845, 344)
        Me.ACC_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M1TO4.MaxLength = 20
        Me.ACC_M1TO4.Name = "ACC_M1TO4"
        Me.ACC_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M1TO4.TabIndex = 19
        Me.ACC_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M1TO4
        '
        Me.CON_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M1TO4.Location = New System.Drawing.Point(1349, 344)
        Me.CON_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M1TO4.MaxLength = 20
        Me.CON_M1TO4.Name = "CON_M1TO4"
        Me.CON_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.CON_M1TO4.TabIndex = 21
        Me.CON_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL5TO9
        '
        Me.ACC_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL5TO9.Enabled = False
        Me.ACC_TOTAL5TO9.Location = New System.Drawing.Point(1167, 417)
        Me.ACC_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL5TO9.MaxLength = 20
        Me.ACC_TOTAL5TO9.Name = "ACC_TOTAL5TO9"
        Me.ACC_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL5TO9.TabIndex = 100845
        Me.ACC_TOTAL5TO9.TabStop = False
        Me.ACC_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL5TO9
        '
        Me.CON_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL5TO9.Enabled = False
        Me.CON_TOTAL5TO9.Location = New System.Drawing.Point(1670, 417)
        Me.CON_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL5TO9.MaxLength = 20
        Me.CON_TOTAL5TO9.Name = "CON_TOTAL5TO9"
        Me.CON_TOTAL5TO9.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL5TO9.TabIndex = 3947
        Me.CON_TOTAL5TO9.TabStop = False
        Me.CON_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F5TO9
        '
        Me.ACC_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F5TO9.Location = New System.Drawing.Point(1006, 417)
        Me.ACC_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F5TO9.MaxLength = 20
        Me.ACC_F5TO9.Name = "ACC_F5TO9"
        Me.ACC_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F5TO9.TabIndex = 36
        Me.ACC_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F5TO9
        '
        Me.CON_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F5TO9.Location = New System.Drawing.Point(1510, 417)
        Me.CON_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F5TO9.MaxLength = 20
        Me.CON_F5TO9.Name = "CON_F5TO9"
        Me.CON_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.CON_F5TO9.TabIndex = 38
        Me.CON_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M5TO9
        '
        Me.ACC_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M5TO9.Location = New System.Drawing.Point(845, 417)
        Me.ACC_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M5TO9.MaxLength = 20
        Me.ACC_M5TO9.Name = "ACC_M5TO9"
        Me.ACC_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M5TO9.TabIndex = 35
        Me.ACC_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M5TO9
        '
        Me.CON_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M5TO9.Location = New System.Drawing.Point(1349, 417)
        Me.CON_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M5TO9.MaxLength = 20
        Me.CON_M5TO9.Name = "CON_M5TO9"
        Me.CON_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.CON_M5TO9.TabIndex = 37
        Me.CON_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL10TO14
        '
        Me.ACC_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL10TO14.Enabled = False
        Me.ACC_TOTAL10TO14.Location = New System.Drawing.Point(1167, 490)
        Me.ACC_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL10TO14.MaxLength = 20
        Me.ACC_TOTAL10TO14.Name = "ACC_TOTAL10TO14"
        Me.ACC_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL10TO14.TabIndex = 100844
        Me.ACC_TOTAL10TO14.TabStop = False
        Me.ACC_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL10TO14
        '
        Me.CON_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL10TO14.Enabled = False
        Me.CON_TOTAL10TO14.Location = New System.Drawing.Point(1670, 490)
        Me.CON_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL10TO14.MaxLength = 20
        Me.CON_TOTAL10TO14.Name = "CON_TOTAL10TO14"
        Me.CON_TOTAL10TO14.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL10TO14.TabIndex = 3962
        Me.CON_TOTAL10TO14.TabStop = False
        Me.CON_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F10TO14
        '
        Me.ACC_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F10TO14.Location = New System.Drawing.Point(1006, 490)
        Me.ACC_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F10TO14.MaxLength = 20
        Me.ACC_F10TO14.Name = "ACC_F10TO14"
        Me.ACC_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F10TO14.TabIndex = 52
        Me.ACC_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F10TO14
        '
        Me.CON_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F10TO14.Location = New System.Drawing.Point(1510, 490)
        Me.CON_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F10TO14.MaxLength = 20
        Me.CON_F10TO14.Name = "CON_F10TO14"
        Me.CON_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.CON_F10TO14.TabIndex = 54
        Me.CON_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M10TO14
        '
        Me.ACC_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M10TO14.Location = New System.Drawing.Point(845, 490)
        Me.ACC_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M10TO14.MaxLength = 20
        Me.ACC_M10TO14.Name = "ACC_M10TO14"
        Me.ACC_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M10TO14.TabIndex = 51
        Me.ACC_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M10TO14
        '
        Me.CON_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M10TO14.Location = New System.Drawing.Point(1349, 490)
        Me.CON_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M10TO14.MaxLength = 20
        Me.CON_M10TO14.Name = "CON_M10TO14"
        Me.CON_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.CON_M10TO14.TabIndex = 53
        Me.CON_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL15TO19
        '
        Me.ACC_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL15TO19.Enabled = False
        Me.ACC_TOTAL15TO19.Location = New System.Drawing.Point(1167, 563)
        Me.ACC_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL15TO19.MaxLength = 20
        Me.ACC_TOTAL15TO19.Name = "ACC_TOTAL15TO19"
        Me.ACC_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL15TO19.TabIndex = 100843
        Me.ACC_TOTAL15TO19.TabStop = False
        Me.ACC_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL15TO19
        '
        Me.CON_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL15TO19.Enabled = False
        Me.CON_TOTAL15TO19.Location = New System.Drawing.Point(1670, 563)
        Me.CON_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL15TO19.MaxLength = 20
        Me.CON_TOTAL15TO19.Name = "CON_TOTAL15TO19"
        Me.CON_TOTAL15TO19.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL15TO19.TabIndex = 3977
        Me.CON_TOTAL15TO19.TabStop = False
        Me.CON_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F15TO19
        '
        Me.ACC_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F15TO19.Location = New System.Drawing.Point(1006, 563)
        Me.ACC_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F15TO19.MaxLength = 20
        Me.ACC_F15TO19.Name = "ACC_F15TO19"
        Me.ACC_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F15TO19.TabIndex = 68
        Me.ACC_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F15TO19
        '
        Me.CON_F15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F15TO19.Location = New System.Drawing.Point(1510, 563)
        Me.CON_F15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F15TO19.MaxLength = 20
        Me.CON_F15TO19.Name = "CON_F15TO19"
        Me.CON_F15TO19.Size = New System.Drawing.Size(138, 38)
        Me.CON_F15TO19.TabIndex = 70
        Me.CON_F15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M15TO19
        '
        Me.ACC_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M15TO19.Location = New System.Drawing.Point(845, 563)
        Me.ACC_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M15TO19.MaxLength = 20
        Me.ACC_M15TO19.Name = "ACC_M15TO19"
        Me.ACC_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M15TO19.TabIndex = 67
        Me.ACC_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M15TO19
        '
        Me.CON_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M15TO19.Location = New System.Drawing.Point(1349, 563)
        Me.CON_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M15TO19.MaxLength = 20
        Me.CON_M15TO19.Name = "CON_M15TO19"
        Me.CON_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.CON_M15TO19.TabIndex = 69
        Me.CON_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL20TO24
        '
        Me.ACC_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL20TO24.Enabled = False
        Me.ACC_TOTAL20TO24.Location = New System.Drawing.Point(1167, 636)
        Me.ACC_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL20TO24.MaxLength = 20
        Me.ACC_TOTAL20TO24.Name = "ACC_TOTAL20TO24"
        Me.ACC_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL20TO24.TabIndex = 100842
        Me.ACC_TOTAL20TO24.TabStop = False
        Me.ACC_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL20TO24
        '
        Me.CON_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL20TO24.Enabled = False
        Me.CON_TOTAL20TO24.Location = New System.Drawing.Point(1670, 636)
        Me.CON_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL20TO24.MaxLength = 20
        Me.CON_TOTAL20TO24.Name = "CON_TOTAL20TO24"
        Me.CON_TOTAL20TO24.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL20TO24.TabIndex = 3992
        Me.CON_TOTAL20TO24.TabStop = False
        Me.CON_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F20TO24
        '
        Me.ACC_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F20TO24.Location = New System.Drawing.Point(1006, 636)
        Me.ACC_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F20TO24.MaxLength = 20
        Me.ACC_F20TO24.Name = "ACC_F20TO24"
        Me.ACC_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F20TO24.TabIndex = 84
        Me.ACC_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F20TO24
        '
        Me.CON_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F20TO24.Location = New System.Drawing.Point(1510, 636)
        Me.CON_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F20TO24.MaxLength = 20
        Me.CON_F20TO24.Name = "CON_F20TO24"
        Me.CON_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.CON_F20TO24.TabIndex = 86
        Me.CON_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M20TO24
        '
        Me.ACC_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M20TO24.Location = New System.Drawing.Point(845, 636)
        Me.ACC_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M20TO24.MaxLength = 20
        Me.ACC_M20TO24.Name = "ACC_M20TO24"
        Me.ACC_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M20TO24.TabIndex = 83
        Me.ACC_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M20TO24
        '
        Me.CON_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M20TO24.Location = New System.Drawing.Point(1349, 636)
        Me.CON_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M20TO24.MaxLength = 20
        Me.CON_M20TO24.Name = "CON_M20TO24"
        Me.CON_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.CON_M20TO24.TabIndex = 85
        Me.CON_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_TOTAL25TO29
        '
        Me.ACC_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.ACC_TOTAL25TO29.Enabled = False
        Me.ACC_TOTAL25TO29.Location = New System.Drawing.Point(1167, 717)
        Me.ACC_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_TOTAL25TO29.MaxLength = 20
        Me.ACC_TOTAL25TO29.Name = "ACC_TOTAL25TO29"
        Me.ACC_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.ACC_TOTAL25TO29.TabIndex = 100841
        Me.ACC_TOTAL25TO29.TabStop = False
        Me.ACC_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_TOTAL25TO29
        '
        Me.CON_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.CON_TOTAL25TO29.Enabled = False
        Me.CON_TOTAL25TO29.Location = New System.Drawing.Point(1670, 717)
        Me.CON_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_TOTAL25TO29.MaxLength = 20
        Me.CON_TOTAL25TO29.Name = "CON_TOTAL25TO29"
        Me.CON_TOTAL25TO29.Size = New System.Drawing.Size(136, 38)
        Me.CON_TOTAL25TO29.TabIndex = 4007
        Me.CON_TOTAL25TO29.TabStop = False
        Me.CON_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_F25TO29
        '
        Me.ACC_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_F25TO29.Location = New System.Drawing.Point(1006, 717)
        Me.ACC_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_F25TO29.MaxLength = 20
        Me.ACC_F25TO29.Name = "ACC_F25TO29"
        Me.ACC_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.ACC_F25TO29.TabIndex = 100
        Me.ACC_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_F25TO29
        '
        Me.CON_F25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_F25TO29.Location = New System.Drawing.Point(1510, 717)
        Me.CON_F25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_F25TO29.MaxLength = 20
        Me.CON_F25TO29.Name = "CON_F25TO29"
        Me.CON_F25TO29.Size = New System.Drawing.Size(138, 38)
        Me.CON_F25TO29.TabIndex = 102
        Me.CON_F25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC_M25TO29
        '
        Me.ACC_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ACC_M25TO29.Location = New System.Drawing.Point(845, 717)
        Me.ACC_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.ACC_M25TO29.MaxLength = 20
        Me.ACC_M25TO29.Name = "ACC_M25TO29"
        Me.ACC_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.ACC_M25TO29.TabIndex = 99
        Me.ACC_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CON_M25TO29
        '
        Me.CON_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CON_M25TO29.Location = New System.Drawing.Point(1349, 717)
        Me.CON_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.CON_M25TO29.MaxLength = 20
        Me.CON_M25TO29.Name = "CON_M25TO29"
        Me.CON_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.CON_M25TO29.TabIndex = 101
        Me.CON_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label176, 3)
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(1346, 1)
        Me.Label176.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(462, 155)
        Me.Label176.TabIndex = 100916
        Me.Label176.Text = "Contact elicited"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label134, 3)
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(842, 1)
        Me.Label134.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(466, 155)
        Me.Label134.TabIndex = 3879
        Me.Label134.Text = "Number of index clients that accepted index testing services by age/sex"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label143, 3)
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(1850, 1)
        Me.Label143.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(466, 155)
        Me.Label143.TabIndex = 100915
        Me.Label143.Text = "Known Positive"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label139, 3)
        Me.Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(338, 1)
        Me.Label139.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(466, 155)
        Me.Label139.TabIndex = 3880
        Me.Label139.Text = "Number of index clients offered index testing services by age/sex"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OFF_TOTAL30TO34
        '
        Me.OFF_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL30TO34.Enabled = False
        Me.OFF_TOTAL30TO34.Location = New System.Drawing.Point(663, 790)
        Me.OFF_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL30TO34.MaxLength = 20
        Me.OFF_TOTAL30TO34.Name = "OFF_TOTAL30TO34"
        Me.OFF_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL30TO34.TabIndex = 100881
        Me.OFF_TOTAL30TO34.TabStop = False
        Me.OFF_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL30TO34
        '
        Me.KPOS_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL30TO34.Enabled = False
        Me.KPOS_TOTAL30TO34.Location = New System.Drawing.Point(2175, 790)
        Me.KPOS_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL30TO34.MaxLength = 20
        Me.KPOS_TOTAL30TO34.Name = "KPOS_TOTAL30TO34"
        Me.KPOS_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL30TO34.TabIndex = 4015
        Me.KPOS_TOTAL30TO34.TabStop = False
        Me.KPOS_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F30TO34
        '
        Me.OFF_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F30TO34.Location = New System.Drawing.Point(502, 790)
        Me.OFF_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F30TO34.MaxLength = 20
        Me.OFF_F30TO34.Name = "OFF_F30TO34"
        Me.OFF_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F30TO34.TabIndex = 114
        Me.OFF_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F30TO34
        '
        Me.KPOS_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F30TO34.Location = New System.Drawing.Point(2014, 790)
        Me.KPOS_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F30TO34.MaxLength = 20
        Me.KPOS_F30TO34.Name = "KPOS_F30TO34"
        Me.KPOS_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F30TO34.TabIndex = 120
        Me.KPOS_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M30TO34
        '
        Me.OFF_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M30TO34.Location = New System.Drawing.Point(341, 790)
        Me.OFF_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M30TO34.MaxLength = 20
        Me.OFF_M30TO34.Name = "OFF_M30TO34"
        Me.OFF_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M30TO34.TabIndex = 113
        Me.OFF_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M30TO34
        '
        Me.KPOS_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M30TO34.Location = New System.Drawing.Point(1853, 790)
        Me.KPOS_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M30TO34.MaxLength = 20
        Me.KPOS_M30TO34.Name = "KPOS_M30TO34"
        Me.KPOS_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M30TO34.TabIndex = 119
        Me.KPOS_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL35TO39
        '
        Me.OFF_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL35TO39.Enabled = False
        Me.OFF_TOTAL35TO39.Location = New System.Drawing.Point(663, 855)
        Me.OFF_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL35TO39.MaxLength = 20
        Me.OFF_TOTAL35TO39.Name = "OFF_TOTAL35TO39"
        Me.OFF_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL35TO39.TabIndex = 100880
        Me.OFF_TOTAL35TO39.TabStop = False
        Me.OFF_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL35TO39
        '
        Me.KPOS_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL35TO39.Enabled = False
        Me.KPOS_TOTAL35TO39.Location = New System.Drawing.Point(2175, 855)
        Me.KPOS_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL35TO39.MaxLength = 20
        Me.KPOS_TOTAL35TO39.Name = "KPOS_TOTAL35TO39"
        Me.KPOS_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL35TO39.TabIndex = 4030
        Me.KPOS_TOTAL35TO39.TabStop = False
        Me.KPOS_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F35TO39
        '
        Me.OFF_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F35TO39.Location = New System.Drawing.Point(502, 855)
        Me.OFF_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F35TO39.MaxLength = 20
        Me.OFF_F35TO39.Name = "OFF_F35TO39"
        Me.OFF_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F35TO39.TabIndex = 130
        Me.OFF_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F35TO39
        '
        Me.KPOS_F35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F35TO39.Location = New System.Drawing.Point(2014, 855)
        Me.KPOS_F35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F35TO39.MaxLength = 20
        Me.KPOS_F35TO39.Name = "KPOS_F35TO39"
        Me.KPOS_F35TO39.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F35TO39.TabIndex = 136
        Me.KPOS_F35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M35TO39
        '
        Me.OFF_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M35TO39.Location = New System.Drawing.Point(341, 855)
        Me.OFF_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M35TO39.MaxLength = 20
        Me.OFF_M35TO39.Name = "OFF_M35TO39"
        Me.OFF_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M35TO39.TabIndex = 129
        Me.OFF_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M35TO39
        '
        Me.KPOS_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M35TO39.Location = New System.Drawing.Point(1853, 855)
        Me.KPOS_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M35TO39.MaxLength = 20
        Me.KPOS_M35TO39.Name = "KPOS_M35TO39"
        Me.KPOS_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M35TO39.TabIndex = 135
        Me.KPOS_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL40TO44
        '
        Me.OFF_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL40TO44.Enabled = False
        Me.OFF_TOTAL40TO44.Location = New System.Drawing.Point(663, 928)
        Me.OFF_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL40TO44.MaxLength = 20
        Me.OFF_TOTAL40TO44.Name = "OFF_TOTAL40TO44"
        Me.OFF_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL40TO44.TabIndex = 100879
        Me.OFF_TOTAL40TO44.TabStop = False
        Me.OFF_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL40TO44
        '
        Me.KPOS_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL40TO44.Enabled = False
        Me.KPOS_TOTAL40TO44.Location = New System.Drawing.Point(2175, 928)
        Me.KPOS_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL40TO44.MaxLength = 20
        Me.KPOS_TOTAL40TO44.Name = "KPOS_TOTAL40TO44"
        Me.KPOS_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTAL40TO44.TabIndex = 4045
        Me.KPOS_TOTAL40TO44.TabStop = False
        Me.KPOS_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_F40TO44
        '
        Me.OFF_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_F40TO44.Location = New System.Drawing.Point(502, 928)
        Me.OFF_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_F40TO44.MaxLength = 20
        Me.OFF_F40TO44.Name = "OFF_F40TO44"
        Me.OFF_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.OFF_F40TO44.TabIndex = 146
        Me.OFF_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_F40TO44
        '
        Me.KPOS_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_F40TO44.Location = New System.Drawing.Point(2014, 928)
        Me.KPOS_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_F40TO44.MaxLength = 20
        Me.KPOS_F40TO44.Name = "KPOS_F40TO44"
        Me.KPOS_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_F40TO44.TabIndex = 152
        Me.KPOS_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_M40TO44
        '
        Me.OFF_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_M40TO44.Location = New System.Drawing.Point(341, 928)
        Me.OFF_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_M40TO44.MaxLength = 20
        Me.OFF_M40TO44.Name = "OFF_M40TO44"
        Me.OFF_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.OFF_M40TO44.TabIndex = 145
        Me.OFF_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_M40TO44
        '
        Me.KPOS_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_M40TO44.Location = New System.Drawing.Point(1853, 928)
        Me.KPOS_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_M40TO44.MaxLength = 20
        Me.KPOS_M40TO44.Name = "KPOS_M40TO44"
        Me.KPOS_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_M40TO44.TabIndex = 151
        Me.KPOS_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_TOTAL45TO49
        '
        Me.OFF_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTAL45TO49.Enabled = False
        Me.OFF_TOTAL45TO49.Location = New System.Drawing.Point(663, 1001)
        Me.OFF_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTAL45TO49.MaxLength = 20
        Me.OFF_TOTAL45TO49.Name = "OFF_TOTAL45TO49"
        Me.OFF_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTAL45TO49.TabIndex = 100878
        Me.OFF_TOTAL45TO49.TabStop = False
        Me.OFF_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTAL45TO49
        '
        Me.KPOS_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTAL45TO49.Enabled = False
        Me.KPOS_TOTAL45TO49.Location = New System.Drawing.Point(2175, 1001)
        Me.KPOS_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTAL45TO49.MaxLength = 20
    End Sub


End Class
