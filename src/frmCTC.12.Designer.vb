Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCTC))
        Me.Num_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F45to49.Location = New System.Drawing.Point(216, 458)
        Me.Num_F45to49.MaxLength = 20
        Me.Num_F45to49.Name = "Num_F45to49"
        Me.Num_F45to49.Size = New System.Drawing.Size(54, 22)
        Me.Num_F45to49.TabIndex = 9562
        Me.Num_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M45to49
        '
        Me.Num_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M45to49.Location = New System.Drawing.Point(135, 458)
        Me.Num_M45to49.MaxLength = 20
        Me.Num_M45to49.Name = "Num_M45to49"
        Me.Num_M45to49.Size = New System.Drawing.Size(54, 22)
        Me.Num_M45to49.TabIndex = 9561
        Me.Num_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT40to44_Ret
        '
        Me.TVT40to44_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT40to44_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT40to44_Ret.Enabled = False
        Me.TVT40to44_Ret.Location = New System.Drawing.Point(809, 428)
        Me.TVT40to44_Ret.MaxLength = 20
        Me.TVT40to44_Ret.Name = "TVT40to44_Ret"
        Me.TVT40to44_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT40to44_Ret.TabIndex = 4055
        Me.TVT40to44_Ret.TabStop = False
        Me.TVT40to44_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF40to44_Ret
        '
        Me.TVTF40to44_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF40to44_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF40to44_Ret.Enabled = False
        Me.TVTF40to44_Ret.Location = New System.Drawing.Point(728, 428)
        Me.TVTF40to44_Ret.MaxLength = 20
        Me.TVTF40to44_Ret.Name = "TVTF40to44_Ret"
        Me.TVTF40to44_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF40to44_Ret.TabIndex = 10080
        Me.TVTF40to44_Ret.TabStop = False
        Me.TVTF40to44_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM40to44_Ret
        '
        Me.TVTM40to44_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM40to44_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM40to44_Ret.Enabled = False
        Me.TVTM40to44_Ret.Location = New System.Drawing.Point(647, 428)
        Me.TVTM40to44_Ret.MaxLength = 20
        Me.TVTM40to44_Ret.Name = "TVTM40to44_Ret"
        Me.TVTM40to44_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM40to44_Ret.TabIndex = 10079
        Me.TVTM40to44_Ret.TabStop = False
        Me.TVTM40to44_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT40to44_Ret
        '
        Me.RVT40to44_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT40to44_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT40to44_Ret.Enabled = False
        Me.RVT40to44_Ret.Location = New System.Drawing.Point(553, 428)
        Me.RVT40to44_Ret.MaxLength = 20
        Me.RVT40to44_Ret.Name = "RVT40to44_Ret"
        Me.RVT40to44_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT40to44_Ret.TabIndex = 4052
        Me.RVT40to44_Ret.TabStop = False
        Me.RVT40to44_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F40to44
        '
        Me.Den_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F40to44.Location = New System.Drawing.Point(472, 428)
        Me.Den_F40to44.MaxLength = 20
        Me.Den_F40to44.Name = "Den_F40to44"
        Me.Den_F40to44.Size = New System.Drawing.Size(54, 22)
        Me.Den_F40to44.TabIndex = 9560
        Me.Den_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M40to44
        '
        Me.Den_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M40to44.Location = New System.Drawing.Point(391, 428)
        Me.Den_M40to44.MaxLength = 20
        Me.Den_M40to44.Name = "Den_M40to44"
        Me.Den_M40to44.Size = New System.Drawing.Size(54, 22)
        Me.Den_M40to44.TabIndex = 9559
        Me.Den_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS40to44_Ret
        '
        Me.RVS40to44_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS40to44_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS40to44_Ret.Enabled = False
        Me.RVS40to44_Ret.Location = New System.Drawing.Point(297, 428)
        Me.RVS40to44_Ret.MaxLength = 20
        Me.RVS40to44_Ret.Name = "RVS40to44_Ret"
        Me.RVS40to44_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS40to44_Ret.TabIndex = 4045
        Me.RVS40to44_Ret.TabStop = False
        Me.RVS40to44_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F40to44
        '
        Me.Num_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F40to44.Location = New System.Drawing.Point(216, 428)
        Me.Num_F40to44.MaxLength = 20
        Me.Num_F40to44.Name = "Num_F40to44"
        Me.Num_F40to44.Size = New System.Drawing.Size(54, 22)
        Me.Num_F40to44.TabIndex = 9558
        Me.Num_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M40to44
        '
        Me.Num_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M40to44.Location = New System.Drawing.Point(135, 428)
        Me.Num_M40to44.MaxLength = 20
        Me.Num_M40to44.Name = "Num_M40to44"
        Me.Num_M40to44.Size = New System.Drawing.Size(54, 22)
        Me.Num_M40to44.TabIndex = 9557
        Me.Num_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT35to39_Ret
        '
        Me.TVT35to39_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT35to39_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT35to39_Ret.Enabled = False
        Me.TVT35to39_Ret.Location = New System.Drawing.Point(809, 397)
        Me.TVT35to39_Ret.MaxLength = 20
        Me.TVT35to39_Ret.Name = "TVT35to39_Ret"
        Me.TVT35to39_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT35to39_Ret.TabIndex = 4040
        Me.TVT35to39_Ret.TabStop = False
        Me.TVT35to39_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF35to39_Ret
        '
        Me.TVTF35to39_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF35to39_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF35to39_Ret.Enabled = False
        Me.TVTF35to39_Ret.Location = New System.Drawing.Point(728, 397)
        Me.TVTF35to39_Ret.MaxLength = 20
        Me.TVTF35to39_Ret.Name = "TVTF35to39_Ret"
        Me.TVTF35to39_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF35to39_Ret.TabIndex = 10072
        Me.TVTF35to39_Ret.TabStop = False
        Me.TVTF35to39_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM35to39_Ret
        '
        Me.TVTM35to39_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM35to39_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM35to39_Ret.Enabled = False
        Me.TVTM35to39_Ret.Location = New System.Drawing.Point(647, 397)
        Me.TVTM35to39_Ret.MaxLength = 20
        Me.TVTM35to39_Ret.Name = "TVTM35to39_Ret"
        Me.TVTM35to39_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM35to39_Ret.TabIndex = 10071
        Me.TVTM35to39_Ret.TabStop = False
        Me.TVTM35to39_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT35to39_Ret
        '
        Me.RVT35to39_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT35to39_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT35to39_Ret.Enabled = False
        Me.RVT35to39_Ret.Location = New System.Drawing.Point(553, 397)
        Me.RVT35to39_Ret.MaxLength = 20
        Me.RVT35to39_Ret.Name = "RVT35to39_Ret"
        Me.RVT35to39_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT35to39_Ret.TabIndex = 4037
        Me.RVT35to39_Ret.TabStop = False
        Me.RVT35to39_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F35to39
        '
        Me.Den_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F35to39.Location = New System.Drawing.Point(472, 397)
        Me.Den_F35to39.MaxLength = 20
        Me.Den_F35to39.Name = "Den_F35to39"
        Me.Den_F35to39.Size = New System.Drawing.Size(54, 22)
        Me.Den_F35to39.TabIndex = 9556
        Me.Den_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M35to39
        '
        Me.Den_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M35to39.Location = New System.Drawing.Point(391, 397)
        Me.Den_M35to39.MaxLength = 20
        Me.Den_M35to39.Name = "Den_M35to39"
        Me.Den_M35to39.Size = New System.Drawing.Size(54, 22)
        Me.Den_M35to39.TabIndex = 9555
        Me.Den_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS35to39_Ret
        '
        Me.RVS35to39_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS35to39_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS35to39_Ret.Enabled = False
        Me.RVS35to39_Ret.Location = New System.Drawing.Point(297, 397)
        Me.RVS35to39_Ret.MaxLength = 20
        Me.RVS35to39_Ret.Name = "RVS35to39_Ret"
        Me.RVS35to39_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS35to39_Ret.TabIndex = 4030
        Me.RVS35to39_Ret.TabStop = False
        Me.RVS35to39_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F35to39
        '
        Me.Num_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F35to39.Location = New System.Drawing.Point(216, 397)
        Me.Num_F35to39.MaxLength = 20
        Me.Num_F35to39.Name = "Num_F35to39"
        Me.Num_F35to39.Size = New System.Drawing.Size(54, 22)
        Me.Num_F35to39.TabIndex = 9554
        Me.Num_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M35to39
        '
        Me.Num_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M35to39.Location = New System.Drawing.Point(135, 397)
        Me.Num_M35to39.MaxLength = 20
        Me.Num_M35to39.Name = "Num_M35to39"
        Me.Num_M35to39.Size = New System.Drawing.Size(54, 22)
        Me.Num_M35to39.TabIndex = 9553
        Me.Num_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT30to34_Ret
        '
        Me.TVT30to34_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT30to34_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT30to34_Ret.Enabled = False
        Me.TVT30to34_Ret.Location = New System.Drawing.Point(809, 365)
        Me.TVT30to34_Ret.MaxLength = 20
        Me.TVT30to34_Ret.Name = "TVT30to34_Ret"
        Me.TVT30to34_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT30to34_Ret.TabIndex = 4025
        Me.TVT30to34_Ret.TabStop = False
        Me.TVT30to34_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF30to34_Ret
        '
        Me.TVTF30to34_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF30to34_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF30to34_Ret.Enabled = False
        Me.TVTF30to34_Ret.Location = New System.Drawing.Point(728, 365)
        Me.TVTF30to34_Ret.MaxLength = 20
        Me.TVTF30to34_Ret.Name = "TVTF30to34_Ret"
        Me.TVTF30to34_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF30to34_Ret.TabIndex = 10064
        Me.TVTF30to34_Ret.TabStop = False
        Me.TVTF30to34_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM30to34_Ret
        '
        Me.TVTM30to34_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM30to34_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM30to34_Ret.Enabled = False
        Me.TVTM30to34_Ret.Location = New System.Drawing.Point(647, 365)
        Me.TVTM30to34_Ret.MaxLength = 20
        Me.TVTM30to34_Ret.Name = "TVTM30to34_Ret"
        Me.TVTM30to34_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM30to34_Ret.TabIndex = 10063
        Me.TVTM30to34_Ret.TabStop = False
        Me.TVTM30to34_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT30to34_Ret
        '
        Me.RVT30to34_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT30to34_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT30to34_Ret.Enabled = False
        Me.RVT30to34_Ret.Location = New System.Drawing.Point(553, 365)
        Me.RVT30to34_Ret.MaxLength = 20
        Me.RVT30to34_Ret.Name = "RVT30to34_Ret"
        Me.RVT30to34_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT30to34_Ret.TabIndex = 4022
        Me.RVT30to34_Ret.TabStop = False
        Me.RVT30to34_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F30to34
        '
        Me.Den_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F30to34.Location = New System.Drawing.Point(472, 365)
        Me.Den_F30to34.MaxLength = 20
        Me.Den_F30to34.Name = "Den_F30to34"
        Me.Den_F30to34.Size = New System.Drawing.Size(54, 22)
        Me.Den_F30to34.TabIndex = 9552
        Me.Den_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M30to34
        '
        Me.Den_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M30to34.Location = New System.Drawing.Point(391, 365)
        Me.Den_M30to34.MaxLength = 20
        Me.Den_M30to34.Name = "Den_M30to34"
        Me.Den_M30to34.Size = New System.Drawing.Size(54, 22)
        Me.Den_M30to34.TabIndex = 9551
        Me.Den_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS30to34_Ret
        '
        Me.RVS30to34_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS30to34_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS30to34_Ret.Enabled = False
        Me.RVS30to34_Ret.Location = New System.Drawing.Point(297, 365)
        Me.RVS30to34_Ret.MaxLength = 20
        Me.RVS30to34_Ret.Name = "RVS30to34_Ret"
        Me.RVS30to34_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS30to34_Ret.TabIndex = 4015
        Me.RVS30to34_Ret.TabStop = False
        Me.RVS30to34_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F30to34
        '
        Me.Num_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F30to34.Location = New System.Drawing.Point(216, 365)
        Me.Num_F30to34.MaxLength = 20
        Me.Num_F30to34.Name = "Num_F30to34"
        Me.Num_F30to34.Size = New System.Drawing.Size(54, 22)
        Me.Num_F30to34.TabIndex = 9550
        Me.Num_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M30to34
        '
        Me.Num_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M30to34.Location = New System.Drawing.Point(135, 365)
        Me.Num_M30to34.MaxLength = 20
        Me.Num_M30to34.Name = "Num_M30to34"
        Me.Num_M30to34.Size = New System.Drawing.Size(54, 22)
        Me.Num_M30to34.TabIndex = 9549
        Me.Num_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT25to29_Ret
        '
        Me.TVT25to29_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT25to29_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT25to29_Ret.Enabled = False
        Me.TVT25to29_Ret.Location = New System.Drawing.Point(809, 334)
        Me.TVT25to29_Ret.MaxLength = 20
        Me.TVT25to29_Ret.Name = "TVT25to29_Ret"
        Me.TVT25to29_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT25to29_Ret.TabIndex = 4010
        Me.TVT25to29_Ret.TabStop = False
        Me.TVT25to29_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT25to29_Ret
        '
        Me.RVT25to29_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT25to29_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT25to29_Ret.Enabled = False
        Me.RVT25to29_Ret.Location = New System.Drawing.Point(553, 334)
        Me.RVT25to29_Ret.MaxLength = 20
        Me.RVT25to29_Ret.Name = "RVT25to29_Ret"
        Me.RVT25to29_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT25to29_Ret.TabIndex = 4007
        Me.RVT25to29_Ret.TabStop = False
        Me.RVT25to29_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F25to29
        '
        Me.Den_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F25to29.Location = New System.Drawing.Point(472, 334)
        Me.Den_F25to29.MaxLength = 20
        Me.Den_F25to29.Name = "Den_F25to29"
        Me.Den_F25to29.Size = New System.Drawing.Size(54, 22)
        Me.Den_F25to29.TabIndex = 9548
        Me.Den_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M25to29
        '
        Me.Den_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M25to29.Location = New System.Drawing.Point(391, 334)
        Me.Den_M25to29.MaxLength = 20
        Me.Den_M25to29.Name = "Den_M25to29"
        Me.Den_M25to29.Size = New System.Drawing.Size(54, 22)
        Me.Den_M25to29.TabIndex = 9547
        Me.Den_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS25to29_Ret
        '
        Me.RVS25to29_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS25to29_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS25to29_Ret.Enabled = False
        Me.RVS25to29_Ret.Location = New System.Drawing.Point(297, 334)
        Me.RVS25to29_Ret.MaxLength = 20
        Me.RVS25to29_Ret.Name = "RVS25to29_Ret"
        Me.RVS25to29_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS25to29_Ret.TabIndex = 4000
        Me.RVS25to29_Ret.TabStop = False
        Me.RVS25to29_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F25to29
        '
        Me.Num_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F25to29.Location = New System.Drawing.Point(216, 334)
        Me.Num_F25to29.MaxLength = 20
        Me.Num_F25to29.Name = "Num_F25to29"
        Me.Num_F25to29.Size = New System.Drawing.Size(54, 22)
        Me.Num_F25to29.TabIndex = 9546
        Me.Num_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M25to29
        '
        Me.Num_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M25to29.Location = New System.Drawing.Point(135, 334)
        Me.Num_M25to29.MaxLength = 20
        Me.Num_M25to29.Name = "Num_M25to29"
        Me.Num_M25to29.Size = New System.Drawing.Size(54, 22)
        Me.Num_M25to29.TabIndex = 9545
        Me.Num_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT20to24_Ret
        '
        Me.TVT20to24_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT20to24_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT20to24_Ret.Enabled = False
        Me.TVT20to24_Ret.Location = New System.Drawing.Point(809, 303)
        Me.TVT20to24_Ret.MaxLength = 20
        Me.TVT20to24_Ret.Name = "TVT20to24_Ret"
        Me.TVT20to24_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT20to24_Ret.TabIndex = 3995
        Me.TVT20to24_Ret.TabStop = False
        Me.TVT20to24_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT20to24_Ret
        '
        Me.RVT20to24_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT20to24_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT20to24_Ret.Enabled = False
        Me.RVT20to24_Ret.Location = New System.Drawing.Point(553, 303)
        Me.RVT20to24_Ret.MaxLength = 20
        Me.RVT20to24_Ret.Name = "RVT20to24_Ret"
        Me.RVT20to24_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT20to24_Ret.TabIndex = 3992
        Me.RVT20to24_Ret.TabStop = False
        Me.RVT20to24_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F20to24
        '
        Me.Den_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F20to24.Location = New System.Drawing.Point(472, 303)
        Me.Den_F20to24.MaxLength = 20
        Me.Den_F20to24.Name = "Den_F20to24"
        Me.Den_F20to24.Size = New System.Drawing.Size(54, 22)
        Me.Den_F20to24.TabIndex = 9544
        Me.Den_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M20to24
        '
        Me.Den_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M20to24.Location = New System.Drawing.Point(391, 303)
        Me.Den_M20to24.MaxLength = 20
        Me.Den_M20to24.Name = "Den_M20to24"
        Me.Den_M20to24.Size = New System.Drawing.Size(54, 22)
        Me.Den_M20to24.TabIndex = 9543
        Me.Den_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS20to24_Ret
        '
        Me.RVS20to24_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS20to24_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS20to24_Ret.Enabled = False
        Me.RVS20to24_Ret.Location = New System.Drawing.Point(297, 303)
        Me.RVS20to24_Ret.MaxLength = 20
        Me.RVS20to24_Ret.Name = "RVS20to24_Ret"
        Me.RVS20to24_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS20to24_Ret.TabIndex = 3985
        Me.RVS20to24_Ret.TabStop = False
        Me.RVS20to24_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F20to24
        '
        Me.Num_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F20to24.Location = New System.Drawing.Point(216, 303)
        Me.Num_F20to24.MaxLength = 20
        Me.Num_F20to24.Name = "Num_F20to24"
        Me.Num_F20to24.Size = New System.Drawing.Size(54, 22)
        Me.Num_F20to24.TabIndex = 9542
        Me.Num_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M20to24
        '
        Me.Num_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M20to24.Location = New System.Drawing.Point(135, 303)
        Me.Num_M20to24.MaxLength = 20
        Me.Num_M20to24.Name = "Num_M20to24"
        Me.Num_M20to24.Size = New System.Drawing.Size(54, 22)
        Me.Num_M20to24.TabIndex = 9541
        Me.Num_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT15to19_Ret
        '
        Me.TVT15to19_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT15to19_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT15to19_Ret.Enabled = False
        Me.TVT15to19_Ret.Location = New System.Drawing.Point(809, 272)
        Me.TVT15to19_Ret.MaxLength = 20
        Me.TVT15to19_Ret.Name = "TVT15to19_Ret"
        Me.TVT15to19_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT15to19_Ret.TabIndex = 3980
        Me.TVT15to19_Ret.TabStop = False
        Me.TVT15to19_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT15to19_Ret
        '
        Me.RVT15to19_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT15to19_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT15to19_Ret.Enabled = False
        Me.RVT15to19_Ret.Location = New System.Drawing.Point(553, 272)
        Me.RVT15to19_Ret.MaxLength = 20
        Me.RVT15to19_Ret.Name = "RVT15to19_Ret"
        Me.RVT15to19_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT15to19_Ret.TabIndex = 3977
        Me.RVT15to19_Ret.TabStop = False
        Me.RVT15to19_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F15to19
        '
        Me.Den_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F15to19.Location = New System.Drawing.Point(472, 272)
        Me.Den_F15to19.MaxLength = 20
        Me.Den_F15to19.Name = "Den_F15to19"
        Me.Den_F15to19.Size = New System.Drawing.Size(54, 22)
        Me.Den_F15to19.TabIndex = 9540
        Me.Den_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M15to19
        '
        Me.Den_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M15to19.Location = New System.Drawing.Point(391, 272)
        Me.Den_M15to19.MaxLength = 20
        Me.Den_M15to19.Name = "Den_M15to19"
        Me.Den_M15to19.Size = New System.Drawing.Size(54, 22)
        Me.Den_M15to19.TabIndex = 9539
        Me.Den_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS15to19_Ret
        '
        Me.RVS15to19_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS15to19_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS15to19_Ret.Enabled = False
        Me.RVS15to19_Ret.Location = New System.Drawing.Point(297, 272)
        Me.RVS15to19_Ret.MaxLength = 20
        Me.RVS15to19_Ret.Name = "RVS15to19_Ret"
        Me.RVS15to19_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS15to19_Ret.TabIndex = 3970
        Me.RVS15to19_Ret.TabStop = False
        Me.RVS15to19_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F15to19
        '
        Me.Num_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F15to19.Location = New System.Drawing.Point(216, 272)
        Me.Num_F15to19.MaxLength = 20
        Me.Num_F15to19.Name = "Num_F15to19"
        Me.Num_F15to19.Size = New System.Drawing.Size(54, 22)
        Me.Num_F15to19.TabIndex = 9538
        Me.Num_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M15to19
        '
        Me.Num_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M15to19.Location = New System.Drawing.Point(135, 272)
        Me.Num_M15to19.MaxLength = 20
        Me.Num_M15to19.Name = "Num_M15to19"
        Me.Num_M15to19.Size = New System.Drawing.Size(54, 22)
        Me.Num_M15to19.TabIndex = 9537
        Me.Num_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT10to14_Ret
        '
        Me.TVT10to14_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT10to14_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT10to14_Ret.Enabled = False
        Me.TVT10to14_Ret.Location = New System.Drawing.Point(809, 241)
        Me.TVT10to14_Ret.MaxLength = 20
        Me.TVT10to14_Ret.Name = "TVT10to14_Ret"
        Me.TVT10to14_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT10to14_Ret.TabIndex = 3965
        Me.TVT10to14_Ret.TabStop = False
        Me.TVT10to14_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT10to14_Ret
        '
        Me.RVT10to14_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT10to14_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT10to14_Ret.Enabled = False
        Me.RVT10to14_Ret.Location = New System.Drawing.Point(553, 241)
        Me.RVT10to14_Ret.MaxLength = 20
        Me.RVT10to14_Ret.Name = "RVT10to14_Ret"
        Me.RVT10to14_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT10to14_Ret.TabIndex = 3962
        Me.RVT10to14_Ret.TabStop = False
        Me.RVT10to14_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F10to14
        '
        Me.Den_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F10to14.Location = New System.Drawing.Point(472, 241)
        Me.Den_F10to14.MaxLength = 20
        Me.Den_F10to14.Name = "Den_F10to14"
        Me.Den_F10to14.Size = New System.Drawing.Size(54, 22)
        Me.Den_F10to14.TabIndex = 9536
        Me.Den_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M10to14
        '
        Me.Den_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M10to14.Location = New System.Drawing.Point(391, 241)
        Me.Den_M10to14.MaxLength = 20
        Me.Den_M10to14.Name = "Den_M10to14"
        Me.Den_M10to14.Size = New System.Drawing.Size(54, 22)
        Me.Den_M10to14.TabIndex = 9535
        Me.Den_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS10to14_Ret
        '
        Me.RVS10to14_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS10to14_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS10to14_Ret.Enabled = False
        Me.RVS10to14_Ret.Location = New System.Drawing.Point(297, 241)
        Me.RVS10to14_Ret.MaxLength = 20
        Me.RVS10to14_Ret.Name = "RVS10to14_Ret"
        Me.RVS10to14_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS10to14_Ret.TabIndex = 3955
        Me.RVS10to14_Ret.TabStop = False
        Me.RVS10to14_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F10to14
        '
        Me.Num_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F10to14.Location = New System.Drawing.Point(216, 241)
        Me.Num_F10to14.MaxLength = 20
        Me.Num_F10to14.Name = "Num_F10to14"
        Me.Num_F10to14.Size = New System.Drawing.Size(54, 22)
        Me.Num_F10to14.TabIndex = 9534
        Me.Num_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M10to14
        '
        Me.Num_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M10to14.Location = New System.Drawing.Point(135, 241)
        Me.Num_M10to14.MaxLength = 20
        Me.Num_M10to14.Name = "Num_M10to14"
        Me.Num_M10to14.Size = New System.Drawing.Size(54, 22)
        Me.Num_M10to14.TabIndex = 9533
        Me.Num_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT5to9_Ret
        '
        Me.TVT5to9_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT5to9_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT5to9_Ret.Enabled = False
        Me.TVT5to9_Ret.Location = New System.Drawing.Point(809, 210)
        Me.TVT5to9_Ret.MaxLength = 20
        Me.TVT5to9_Ret.Name = "TVT5to9_Ret"
        Me.TVT5to9_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT5to9_Ret.TabIndex = 3950
        Me.TVT5to9_Ret.TabStop = False
        Me.TVT5to9_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF5to9_Ret
        '
        Me.TVTF5to9_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF5to9_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF5to9_Ret.Enabled = False
        Me.TVTF5to9_Ret.Location = New System.Drawing.Point(728, 210)
        Me.TVTF5to9_Ret.MaxLength = 20
        Me.TVTF5to9_Ret.Name = "TVTF5to9_Ret"
        Me.TVTF5to9_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF5to9_Ret.TabIndex = 10024
        Me.TVTF5to9_Ret.TabStop = False
        Me.TVTF5to9_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM5to9_Ret
        '
        Me.TVTM5to9_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM5to9_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM5to9_Ret.Enabled = False
        Me.TVTM5to9_Ret.Location = New System.Drawing.Point(647, 210)
        Me.TVTM5to9_Ret.MaxLength = 20
        Me.TVTM5to9_Ret.Name = "TVTM5to9_Ret"
        Me.TVTM5to9_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM5to9_Ret.TabIndex = 10023
        Me.TVTM5to9_Ret.TabStop = False
        Me.TVTM5to9_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT5to9_Ret
        '
        Me.RVT5to9_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT5to9_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT5to9_Ret.Enabled = False
        Me.RVT5to9_Ret.Location = New System.Drawing.Point(553, 210)
        Me.RVT5to9_Ret.MaxLength = 20
        Me.RVT5to9_Ret.Name = "RVT5to9_Ret"
        Me.RVT5to9_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT5to9_Ret.TabIndex = 3947
        Me.RVT5to9_Ret.TabStop = False
        Me.RVT5to9_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F5to9
        '
        Me.Den_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F5to9.Location = New System.Drawing.Point(472, 210)
        Me.Den_F5to9.MaxLength = 20
        Me.Den_F5to9.Name = "Den_F5to9"
        Me.Den_F5to9.Size = New System.Drawing.Size(54, 22)
        Me.Den_F5to9.TabIndex = 9532
        Me.Den_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M5to9
        '
        Me.Den_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M5to9.Location = New System.Drawing.Point(391, 210)
        Me.Den_M5to9.MaxLength = 20
        Me.Den_M5to9.Name = "Den_M5to9"
        Me.Den_M5to9.Size = New System.Drawing.Size(54, 22)
        Me.Den_M5to9.TabIndex = 9531
        Me.Den_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS5to9_Ret
        '
        Me.RVS5to9_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS5to9_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS5to9_Ret.Enabled = False
        Me.RVS5to9_Ret.Location = New System.Drawing.Point(297, 210)
        Me.RVS5to9_Ret.MaxLength = 20
        Me.RVS5to9_Ret.Name = "RVS5to9_Ret"
        Me.RVS5to9_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS5to9_Ret.TabIndex = 3940
        Me.RVS5to9_Ret.TabStop = False
        Me.RVS5to9_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F5to9
        '
        Me.Num_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F5to9.Location = New System.Drawing.Point(216, 210)
        Me.Num_F5to9.MaxLength = 20
        Me.Num_F5to9.Name = "Num_F5to9"
        Me.Num_F5to9.Size = New System.Drawing.Size(54, 22)
        Me.Num_F5to9.TabIndex = 9530
        Me.Num_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M5to9
        '
        Me.Num_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M5to9.Location = New System.Drawing.Point(135, 210)
        Me.Num_M5to9.MaxLength = 20
        Me.Num_M5to9.Name = "Num_M5to9"
        Me.Num_M5to9.Size = New System.Drawing.Size(54, 22)
        Me.Num_M5to9.TabIndex = 9529
        Me.Num_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT1to4_Ret
        '
        Me.TVT1to4_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT1to4_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT1to4_Ret.Enabled = False
        Me.TVT1to4_Ret.Location = New System.Drawing.Point(809, 179)
        Me.TVT1to4_Ret.MaxLength = 20
        Me.TVT1to4_Ret.Name = "TVT1to4_Ret"
        Me.TVT1to4_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT1to4_Ret.TabIndex = 3935
        Me.TVT1to4_Ret.TabStop = False
        Me.TVT1to4_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT1to4_Ret
        '
        Me.RVT1to4_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT1to4_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT1to4_Ret.Enabled = False
        Me.RVT1to4_Ret.Location = New System.Drawing.Point(553, 179)
        Me.RVT1to4_Ret.MaxLength = 20
        Me.RVT1to4_Ret.Name = "RVT1to4_Ret"
        Me.RVT1to4_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT1to4_Ret.TabIndex = 3932
        Me.RVT1to4_Ret.TabStop = False
        Me.RVT1to4_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F1to4
        '
        Me.Den_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F1to4.Location = New System.Drawing.Point(472, 179)
        Me.Den_F1to4.MaxLength = 20
        Me.Den_F1to4.Name = "Den_F1to4"
        Me.Den_F1to4.Size = New System.Drawing.Size(54, 22)
        Me.Den_F1to4.TabIndex = 9528
        Me.Den_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M1to4
        '
        Me.Den_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M1to4.Location = New System.Drawing.Point(391, 179)
        Me.Den_M1to4.MaxLength = 20
        Me.Den_M1to4.Name = "Den_M1to4"
        Me.Den_M1to4.Size = New System.Drawing.Size(54, 22)
        Me.Den_M1to4.TabIndex = 9527
        Me.Den_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS1to4_Ret
        '
        Me.RVS1to4_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS1to4_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS1to4_Ret.Enabled = False
        Me.RVS1to4_Ret.Location = New System.Drawing.Point(297, 179)
        Me.RVS1to4_Ret.MaxLength = 20
        Me.RVS1to4_Ret.Name = "RVS1to4_Ret"
        Me.RVS1to4_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS1to4_Ret.TabIndex = 100111
        Me.RVS1to4_Ret.TabStop = False
        Me.RVS1to4_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F1to4
        '
        Me.Num_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F1to4.Location = New System.Drawing.Point(216, 179)
        Me.Num_F1to4.MaxLength = 20
        Me.Num_F1to4.Name = "Num_F1to4"
        Me.Num_F1to4.Size = New System.Drawing.Size(54, 22)
        Me.Num_F1to4.TabIndex = 9526
        Me.Num_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M1to4
        '
        Me.Num_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M1to4.Location = New System.Drawing.Point(135, 179)
        Me.Num_M1to4.MaxLength = 20
        Me.Num_M1to4.Name = "Num_M1to4"
        Me.Num_M1to4.Size = New System.Drawing.Size(54, 22)
        Me.Num_M1to4.TabIndex = 9525
        Me.Num_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTLT1_Ret
        '
        Me.TVTLT1_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTLT1_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTLT1_Ret.Enabled = False
        Me.TVTLT1_Ret.Location = New System.Drawing.Point(809, 148)
        Me.TVTLT1_Ret.MaxLength = 20
        Me.TVTLT1_Ret.Name = "TVTLT1_Ret"
        Me.TVTLT1_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTLT1_Ret.TabIndex = 3920
        Me.TVTLT1_Ret.TabStop = False
        Me.TVTLT1_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTFLT1_Ret
        '
        Me.TVTFLT1_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTFLT1_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTFLT1_Ret.Enabled = False
        Me.TVTFLT1_Ret.Location = New System.Drawing.Point(728, 148)
        Me.TVTFLT1_Ret.MaxLength = 20
        Me.TVTFLT1_Ret.Name = "TVTFLT1_Ret"
        Me.TVTFLT1_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTFLT1_Ret.TabIndex = 10008
        Me.TVTFLT1_Ret.TabStop = False
        Me.TVTFLT1_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTMLT1_Ret
        '
        Me.TVTMLT1_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTMLT1_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTMLT1_Ret.Enabled = False
        Me.TVTMLT1_Ret.Location = New System.Drawing.Point(647, 148)
        Me.TVTMLT1_Ret.MaxLength = 20
        Me.TVTMLT1_Ret.Name = "TVTMLT1_Ret"
        Me.TVTMLT1_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTMLT1_Ret.TabIndex = 10007
        Me.TVTMLT1_Ret.TabStop = False
        Me.TVTMLT1_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVTLT1_Ret
        '
        Me.RVTLT1_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTLT1_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTLT1_Ret.Enabled = False
        Me.RVTLT1_Ret.Location = New System.Drawing.Point(553, 148)
        Me.RVTLT1_Ret.MaxLength = 20
        Me.RVTLT1_Ret.Name = "RVTLT1_Ret"
        Me.RVTLT1_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTLT1_Ret.TabIndex = 3917
        Me.RVTLT1_Ret.TabStop = False
        Me.RVTLT1_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_FLT1
        '
        Me.Den_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_FLT1.Location = New System.Drawing.Point(472, 148)
        Me.Den_FLT1.MaxLength = 20
        Me.Den_FLT1.Name = "Den_FLT1"
        Me.Den_FLT1.Size = New System.Drawing.Size(54, 22)
        Me.Den_FLT1.TabIndex = 9524
        Me.Den_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_MLT1
        '
        Me.Den_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_MLT1.Location = New System.Drawing.Point(391, 148)
        Me.Den_MLT1.MaxLength = 20
        Me.Den_MLT1.Name = "Den_MLT1"
        Me.Den_MLT1.Size = New System.Drawing.Size(54, 22)
        Me.Den_MLT1.TabIndex = 9523
        Me.Den_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSLT1_Ret
        '
        Me.RVSLT1_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSLT1_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSLT1_Ret.Enabled = False
        Me.RVSLT1_Ret.Location = New System.Drawing.Point(297, 148)
        Me.RVSLT1_Ret.MaxLength = 20
        Me.RVSLT1_Ret.Name = "RVSLT1_Ret"
        Me.RVSLT1_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSLT1_Ret.TabIndex = 3910
        Me.RVSLT1_Ret.TabStop = False
        Me.RVSLT1_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_FLT1
        '
        Me.Num_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_FLT1.Location = New System.Drawing.Point(216, 148)
        Me.Num_FLT1.MaxLength = 20
        Me.Num_FLT1.Name = "Num_FLT1"
        Me.Num_FLT1.Size = New System.Drawing.Size(54, 22)
        Me.Num_FLT1.TabIndex = 9522
        Me.Num_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_MLT1
        '
        Me.Num_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_MLT1.Location = New System.Drawing.Point(135, 148)
        Me.Num_MLT1.MaxLength = 20
        Me.Num_MLT1.Name = "Num_MLT1"
        Me.Num_MLT1.Size = New System.Drawing.Size(54, 22)
        Me.Num_MLT1.TabIndex = 9521
        Me.Num_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(4, 1)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(101, 100)
        Me.Label230.TabIndex = 3886
        Me.Label230.Text = "Indicator"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(4, 144)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(101, 30)
        Me.Label233.TabIndex = 3858
        Me.Label233.Text = "<1 year"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(4, 175)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(101, 30)
        Me.Label234.TabIndex = 3859
        Me.Label234.Text = "1-4 years"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(4, 206)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(101, 30)
        Me.Label235.TabIndex = 3860
        Me.Label235.Text = "5-9 years"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(4, 237)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(101, 30)
        Me.Label236.TabIndex = 3861
        Me.Label236.Text = "10-14 years"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(4, 268)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(101, 30)
        Me.Label237.TabIndex = 3862
        Me.Label237.Text = "15-19 years"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(4, 299)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(101, 30)
        Me.Label238.TabIndex = 3863
        Me.Label238.Text = "20-24 years"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(4, 330)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(101, 30)
        Me.Label239.TabIndex = 3864
        Me.Label239.Text = "25-29 years"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(4, 361)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(101, 30)
        Me.Label240.TabIndex = 3865
        Me.Label240.Text = "30-34 years"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(4, 392)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(101, 32)
        Me.Label241.TabIndex = 3866
        Me.Label241.Text = "35-39 years"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(4, 425)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(101, 28)
        Me.Label242.TabIndex = 3867
        Me.Label242.Text = "40-44 years"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(4, 454)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(101, 30)
        Me.Label243.TabIndex = 3868
        Me.Label243.Text = "45-49 years"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(4, 485)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(101, 30)
        Me.Label244.TabIndex = 3870
        Me.Label244.Text = "50+ years"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(4, 516)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(101, 30)
        Me.Label245.TabIndex = 3871
        Me.Label245.Text = "Pregnant"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(4, 547)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(101, 30)
        Me.Label246.TabIndex = 3872
        Me.Label246.Text = "Breastfeeding"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(4, 578)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(101, 30)
        Me.Label247.TabIndex = 3873
        Me.Label247.Text = "Total"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label250, 3)
        Me.Label250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(125, 1)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(236, 100)
        Me.Label250.TabIndex = 3879
        Me.Label250.Text = "Number of adults and children who are still alive and on treatment at 12, 24, and " &
    "36 months after initiating ART"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(125, 102)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(74, 30)
        Me.Label251.TabIndex = 3882
        Me.Label251.Text = "Male"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(206, 102)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(74, 30)
        Me.Label252.TabIndex = 3881
        Me.Label252.Text = "Female"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(381, 102)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(74, 30)
        Me.Label255.TabIndex = 3899
        Me.Label255.Text = "Male"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(462, 102)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(74, 30)
        Me.Label256.TabIndex = 3883
        Me.Label256.Text = "Female"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(637, 102)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(74, 30)
        Me.Label257.TabIndex = 3884
        Me.Label257.Text = "Male"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(718, 102)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(74, 30)
        Me.Label258.TabIndex = 3885
        Me.Label258.Text = "Female"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(4, 102)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(101, 30)
        Me.Label259.TabIndex = 3887
        Me.Label259.Text = "Age   /    Sex"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label260, 3)
        Me.Label260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(381, 1)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(236, 100)
        Me.Label260.TabIndex = 3880
        Me.Label260.Text = resources.GetString("Label260.Text")
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(365, 1)
        Me.Label261.Margin = New System.Windows.Forms.Padding(0)
        Me.Label261.Name = "Label261"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label261, 18)
        Me.Label261.Size = New System.Drawing.Size(12, 607)
        Me.Label261.TabIndex = 3890
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(287, 102)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(74, 30)
        Me.Label262.TabIndex = 3888
        Me.Label262.Text = "Total"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(543, 102)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(74, 30)
        Me.Label264.TabIndex = 3891
        Me.Label264.Text = "Total"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(799, 102)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(74, 30)
        Me.Label265.TabIndex = 3892
        Me.Label265.Text = "Total"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label268.Location = New System.Drawing.Point(109, 1)
        Me.Label268.Margin = New System.Windows.Forms.Padding(0)
        Me.Label268.Name = "Label268"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label268, 18)
        Me.Label268.Size = New System.Drawing.Size(12, 607)
        Me.Label268.TabIndex = 3900
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label270, 3)
        Me.Label270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label270.Location = New System.Drawing.Point(378, 133)
        Me.Label270.Margin = New System.Windows.Forms.Padding(0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(242, 10)
        Me.Label270.TabIndex = 3903
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label271, 3)
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label271.Location = New System.Drawing.Point(122, 133)
        Me.Label271.Margin = New System.Windows.Forms.Padding(0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(242, 10)
        Me.Label271.TabIndex = 3902
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label272.Location = New System.Drawing.Point(1, 133)
        Me.Label272.Margin = New System.Windows.Forms.Padding(0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(107, 10)
        Me.Label272.TabIndex = 3904
        '
        'TVTM25to29_Ret
        '
        Me.TVTM25to29_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM25to29_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM25to29_Ret.Enabled = False
    End Sub

End Class
