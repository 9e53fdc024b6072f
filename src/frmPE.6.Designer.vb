Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'ReturnBack_M15to19
        '
        Me.ReturnBack_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M10to14
        '
        Me.ReturnBack_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_M10to14.Location = New System.Drawing.Point(1655, 323)
        Me.ReturnBack_M10to14.Name = "ReturnBack_M10to14"
        Me.ReturnBack_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_M10to14.TabIndex = 181
        Me.ReturnBack_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F25to29
        '
        Me.ReturnBack_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F25to29.Location = New System.Drawing.Point(945, 323)
        Me.ReturnBack_F25to29.Name = "ReturnBack_F25to29"
        Me.ReturnBack_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F25to29.TabIndex = 171
        Me.ReturnBack_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F20to24
        '
        Me.ReturnBack_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F20to24.Location = New System.Drawing.Point(874, 323)
        Me.ReturnBack_F20to24.Name = "ReturnBack_F20to24"
        Me.ReturnBack_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F20to24.TabIndex = 170
        Me.ReturnBack_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F15to19
        '
        Me.ReturnBack_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F15to19.Location = New System.Drawing.Point(803, 323)
        Me.ReturnBack_F15to19.Name = "ReturnBack_F15to19"
        Me.ReturnBack_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F15to19.TabIndex = 169
        Me.ReturnBack_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F10to14
        '
        Me.ReturnBack_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F10to14.Location = New System.Drawing.Point(732, 323)
        Me.ReturnBack_F10to14.Name = "ReturnBack_F10to14"
        Me.ReturnBack_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F10to14.TabIndex = 168
        Me.ReturnBack_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M25to29
        '
        Me.RegularAttend_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M25to29.Location = New System.Drawing.Point(1868, 282)
        Me.RegularAttend_M25to29.Name = "RegularAttend_M25to29"
        Me.RegularAttend_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M25to29.TabIndex = 157
        Me.RegularAttend_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M20to24
        '
        Me.RegularAttend_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M20to24.Location = New System.Drawing.Point(1797, 282)
        Me.RegularAttend_M20to24.Name = "RegularAttend_M20to24"
        Me.RegularAttend_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M20to24.TabIndex = 156
        Me.RegularAttend_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M15to19
        '
        Me.RegularAttend_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M15to19.Location = New System.Drawing.Point(1726, 282)
        Me.RegularAttend_M15to19.Name = "RegularAttend_M15to19"
        Me.RegularAttend_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M15to19.TabIndex = 155
        Me.RegularAttend_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M10to14
        '
        Me.RegularAttend_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M10to14.Location = New System.Drawing.Point(1655, 282)
        Me.RegularAttend_M10to14.Name = "RegularAttend_M10to14"
        Me.RegularAttend_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M10to14.TabIndex = 154
        Me.RegularAttend_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F25to29
        '
        Me.RegularAttend_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F25to29.Location = New System.Drawing.Point(945, 282)
        Me.RegularAttend_F25to29.Name = "RegularAttend_F25to29"
        Me.RegularAttend_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F25to29.TabIndex = 144
        Me.RegularAttend_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F20to24
        '
        Me.RegularAttend_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F20to24.Location = New System.Drawing.Point(874, 282)
        Me.RegularAttend_F20to24.Name = "RegularAttend_F20to24"
        Me.RegularAttend_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F20to24.TabIndex = 143
        Me.RegularAttend_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F15to19
        '
        Me.RegularAttend_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F15to19.Location = New System.Drawing.Point(803, 282)
        Me.RegularAttend_F15to19.Name = "RegularAttend_F15to19"
        Me.RegularAttend_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F15to19.TabIndex = 142
        Me.RegularAttend_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F10to14
        '
        Me.RegularAttend_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F10to14.Location = New System.Drawing.Point(732, 282)
        Me.RegularAttend_F10to14.Name = "RegularAttend_F10to14"
        Me.RegularAttend_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F10to14.TabIndex = 141
        Me.RegularAttend_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M25to29
        '
        Me.PromiseToCome_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M25to29.Location = New System.Drawing.Point(1868, 241)
        Me.PromiseToCome_M25to29.Name = "PromiseToCome_M25to29"
        Me.PromiseToCome_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M25to29.TabIndex = 130
        Me.PromiseToCome_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M20to24
        '
        Me.PromiseToCome_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M20to24.Location = New System.Drawing.Point(1797, 241)
        Me.PromiseToCome_M20to24.Name = "PromiseToCome_M20to24"
        Me.PromiseToCome_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M20to24.TabIndex = 129
        Me.PromiseToCome_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M15to19
        '
        Me.PromiseToCome_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M15to19.Location = New System.Drawing.Point(1726, 241)
        Me.PromiseToCome_M15to19.Name = "PromiseToCome_M15to19"
        Me.PromiseToCome_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M15to19.TabIndex = 128
        Me.PromiseToCome_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M10to14
        '
        Me.PromiseToCome_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M10to14.Location = New System.Drawing.Point(1655, 241)
        Me.PromiseToCome_M10to14.Name = "PromiseToCome_M10to14"
        Me.PromiseToCome_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M10to14.TabIndex = 127
        Me.PromiseToCome_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F25to29
        '
        Me.PromiseToCome_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F25to29.Location = New System.Drawing.Point(945, 241)
        Me.PromiseToCome_F25to29.Name = "PromiseToCome_F25to29"
        Me.PromiseToCome_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F25to29.TabIndex = 117
        Me.PromiseToCome_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F20to24
        '
        Me.PromiseToCome_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F20to24.Location = New System.Drawing.Point(874, 241)
        Me.PromiseToCome_F20to24.Name = "PromiseToCome_F20to24"
        Me.PromiseToCome_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F20to24.TabIndex = 116
        Me.PromiseToCome_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F15to19
        '
        Me.PromiseToCome_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F15to19.Location = New System.Drawing.Point(803, 241)
        Me.PromiseToCome_F15to19.Name = "PromiseToCome_F15to19"
        Me.PromiseToCome_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F15to19.TabIndex = 115
        Me.PromiseToCome_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F10to14
        '
        Me.PromiseToCome_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F10to14.Location = New System.Drawing.Point(732, 241)
        Me.PromiseToCome_F10to14.Name = "PromiseToCome_F10to14"
        Me.PromiseToCome_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F10to14.TabIndex = 114
        Me.PromiseToCome_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M25to29
        '
        Me.SelfTO_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M25to29.BackColor = System.Drawing.Color.White
        Me.SelfTO_M25to29.Location = New System.Drawing.Point(1868, 200)
        Me.SelfTO_M25to29.Name = "SelfTO_M25to29"
        Me.SelfTO_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M25to29.TabIndex = 103
        Me.SelfTO_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M20to24
        '
        Me.SelfTO_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M20to24.BackColor = System.Drawing.Color.White
        Me.SelfTO_M20to24.Location = New System.Drawing.Point(1797, 200)
        Me.SelfTO_M20to24.Name = "SelfTO_M20to24"
        Me.SelfTO_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M20to24.TabIndex = 102
        Me.SelfTO_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M15to19
        '
        Me.SelfTO_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M15to19.BackColor = System.Drawing.Color.White
        Me.SelfTO_M15to19.Location = New System.Drawing.Point(1726, 200)
        Me.SelfTO_M15to19.Name = "SelfTO_M15to19"
        Me.SelfTO_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M15to19.TabIndex = 101
        Me.SelfTO_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M10to14
        '
        Me.SelfTO_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M10to14.BackColor = System.Drawing.Color.White
        Me.SelfTO_M10to14.Location = New System.Drawing.Point(1655, 200)
        Me.SelfTO_M10to14.Name = "SelfTO_M10to14"
        Me.SelfTO_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M10to14.TabIndex = 100
        Me.SelfTO_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F25to29
        '
        Me.SelfTO_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F25to29.BackColor = System.Drawing.Color.White
        Me.SelfTO_F25to29.Location = New System.Drawing.Point(945, 200)
        Me.SelfTO_F25to29.Name = "SelfTO_F25to29"
        Me.SelfTO_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F25to29.TabIndex = 90
        Me.SelfTO_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F20to24
        '
        Me.SelfTO_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F20to24.BackColor = System.Drawing.Color.White
        Me.SelfTO_F20to24.Location = New System.Drawing.Point(874, 200)
        Me.SelfTO_F20to24.Name = "SelfTO_F20to24"
        Me.SelfTO_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F20to24.TabIndex = 89
        Me.SelfTO_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F15to19
        '
        Me.SelfTO_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F15to19.BackColor = System.Drawing.Color.White
        Me.SelfTO_F15to19.Location = New System.Drawing.Point(803, 200)
        Me.SelfTO_F15to19.Name = "SelfTO_F15to19"
        Me.SelfTO_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F15to19.TabIndex = 88
        Me.SelfTO_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F10to14
        '
        Me.SelfTO_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F10to14.BackColor = System.Drawing.Color.White
        Me.SelfTO_F10to14.Location = New System.Drawing.Point(732, 200)
        Me.SelfTO_F10to14.Name = "SelfTO_F10to14"
        Me.SelfTO_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F10to14.TabIndex = 87
        Me.SelfTO_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M25to29
        '
        Me.ConfirmTO_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M25to29.Location = New System.Drawing.Point(1868, 118)
        Me.ConfirmTO_M25to29.Name = "ConfirmTO_M25to29"
        Me.ConfirmTO_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M25to29.TabIndex = 49
        Me.ConfirmTO_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M20to24
        '
        Me.ConfirmTO_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M20to24.Location = New System.Drawing.Point(1797, 118)
        Me.ConfirmTO_M20to24.Name = "ConfirmTO_M20to24"
        Me.ConfirmTO_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M20to24.TabIndex = 48
        Me.ConfirmTO_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M15to19
        '
        Me.ConfirmTO_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M15to19.Location = New System.Drawing.Point(1726, 118)
        Me.ConfirmTO_M15to19.Name = "ConfirmTO_M15to19"
        Me.ConfirmTO_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M15to19.TabIndex = 47
        Me.ConfirmTO_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M10to14
        '
        Me.ConfirmTO_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M10to14.Location = New System.Drawing.Point(1655, 118)
        Me.ConfirmTO_M10to14.Name = "ConfirmTO_M10to14"
        Me.ConfirmTO_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M10to14.TabIndex = 46
        Me.ConfirmTO_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F25to29
        '
        Me.ConfirmTO_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F25to29.Location = New System.Drawing.Point(945, 118)
        Me.ConfirmTO_F25to29.Name = "ConfirmTO_F25to29"
        Me.ConfirmTO_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F25to29.TabIndex = 36
        Me.ConfirmTO_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F20to24
        '
        Me.ConfirmTO_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F20to24.Location = New System.Drawing.Point(874, 118)
        Me.ConfirmTO_F20to24.Name = "ConfirmTO_F20to24"
        Me.ConfirmTO_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F20to24.TabIndex = 35
        Me.ConfirmTO_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F15to19
        '
        Me.ConfirmTO_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F15to19.Location = New System.Drawing.Point(803, 118)
        Me.ConfirmTO_F15to19.Name = "ConfirmTO_F15to19"
        Me.ConfirmTO_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F15to19.TabIndex = 34
        Me.ConfirmTO_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F10to14
        '
        Me.ConfirmTO_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F10to14.Location = New System.Drawing.Point(732, 118)
        Me.ConfirmTO_F10to14.Name = "ConfirmTO_F10to14"
        Me.ConfirmTO_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F10to14.TabIndex = 33
        Me.ConfirmTO_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M25to29
        '
        Me.NetLoss_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M25to29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M25to29.Location = New System.Drawing.Point(1868, 77)
        Me.NetLoss_M25to29.Name = "NetLoss_M25to29"
        Me.NetLoss_M25to29.ReadOnly = True
        Me.NetLoss_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M25to29.TabIndex = 22
        Me.NetLoss_M25to29.TabStop = False
        Me.NetLoss_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M20to24
        '
        Me.NetLoss_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M20to24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M20to24.Location = New System.Drawing.Point(1797, 77)
        Me.NetLoss_M20to24.Name = "NetLoss_M20to24"
        Me.NetLoss_M20to24.ReadOnly = True
        Me.NetLoss_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M20to24.TabIndex = 21
        Me.NetLoss_M20to24.TabStop = False
        Me.NetLoss_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M15to19
        '
        Me.NetLoss_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M15to19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M15to19.Location = New System.Drawing.Point(1726, 77)
        Me.NetLoss_M15to19.Name = "NetLoss_M15to19"
        Me.NetLoss_M15to19.ReadOnly = True
        Me.NetLoss_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M15to19.TabIndex = 20
        Me.NetLoss_M15to19.TabStop = False
        Me.NetLoss_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M10to14
        '
        Me.NetLoss_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M10to14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M10to14.Location = New System.Drawing.Point(1655, 77)
        Me.NetLoss_M10to14.Name = "NetLoss_M10to14"
        Me.NetLoss_M10to14.ReadOnly = True
        Me.NetLoss_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M10to14.TabIndex = 19
        Me.NetLoss_M10to14.TabStop = False
        Me.NetLoss_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F25to29
        '
        Me.NetLoss_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F25to29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F25to29.Location = New System.Drawing.Point(945, 77)
        Me.NetLoss_F25to29.Name = "NetLoss_F25to29"
        Me.NetLoss_F25to29.ReadOnly = True
        Me.NetLoss_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F25to29.TabIndex = 9
        Me.NetLoss_F25to29.TabStop = False
        Me.NetLoss_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F20to24
        '
        Me.NetLoss_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F20to24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F20to24.Location = New System.Drawing.Point(874, 77)
        Me.NetLoss_F20to24.Name = "NetLoss_F20to24"
        Me.NetLoss_F20to24.ReadOnly = True
        Me.NetLoss_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F20to24.TabIndex = 8
        Me.NetLoss_F20to24.TabStop = False
        Me.NetLoss_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F15to19
        '
        Me.NetLoss_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F15to19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F15to19.Location = New System.Drawing.Point(803, 77)
        Me.NetLoss_F15to19.Name = "NetLoss_F15to19"
        Me.NetLoss_F15to19.ReadOnly = True
        Me.NetLoss_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F15to19.TabIndex = 7
        Me.NetLoss_F15to19.TabStop = False
        Me.NetLoss_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F10to14
        '
        Me.NetLoss_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F10to14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F10to14.Location = New System.Drawing.Point(732, 77)
        Me.NetLoss_F10to14.Name = "NetLoss_F10to14"
        Me.NetLoss_F10to14.ReadOnly = True
        Me.NetLoss_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F10to14.TabIndex = 6
        Me.NetLoss_F10to14.TabStop = False
        Me.NetLoss_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_FTotal
        '
        Me.NotTracked_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotTracked_FTotal.Location = New System.Drawing.Point(448, 528)
        Me.NotTracked_FTotal.Name = "NotTracked_FTotal"
        Me.NotTracked_FTotal.ReadOnly = True
        Me.NotTracked_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_FTotal.TabIndex = 299
        Me.NotTracked_FTotal.TabStop = False
        Me.NotTracked_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F1to4
        '
        Me.NotTracked_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F1to4.Location = New System.Drawing.Point(590, 528)
        Me.NotTracked_F1to4.Name = "NotTracked_F1to4"
        Me.NotTracked_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F1to4.TabIndex = 301
        Me.NotTracked_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F5to9
        '
        Me.NotTracked_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F5to9.Location = New System.Drawing.Point(661, 528)
        Me.NotTracked_F5to9.Name = "NotTracked_F5to9"
        Me.NotTracked_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F5to9.TabIndex = 302
        Me.NotTracked_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F50Plus
        '
        Me.NotTracked_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F50Plus.Location = New System.Drawing.Point(1300, 528)
        Me.NotTracked_F50Plus.Name = "NotTracked_F50Plus"
        Me.NotTracked_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F50Plus.TabIndex = 311
        Me.NotTracked_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_MTotal
        '
        Me.NotTracked_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotTracked_MTotal.Location = New System.Drawing.Point(1371, 528)
        Me.NotTracked_MTotal.Name = "NotTracked_MTotal"
        Me.NotTracked_MTotal.ReadOnly = True
        Me.NotTracked_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_MTotal.TabIndex = 312
        Me.NotTracked_MTotal.TabStop = False
        Me.NotTracked_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_MLT1
        '
        Me.NotTracked_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_MLT1.Location = New System.Drawing.Point(1442, 528)
        Me.NotTracked_MLT1.Name = "NotTracked_MLT1"
        Me.NotTracked_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_MLT1.TabIndex = 313
        Me.NotTracked_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M1to4
        '
        Me.NotTracked_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_M1to4.Location = New System.Drawing.Point(1513, 528)
        Me.NotTracked_M1to4.Name = "NotTracked_M1to4"
        Me.NotTracked_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_M1to4.TabIndex = 314
        Me.NotTracked_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M5to9
        '
        Me.NotTracked_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_M5to9.Location = New System.Drawing.Point(1584, 528)
        Me.NotTracked_M5to9.Name = "NotTracked_M5to9"
        Me.NotTracked_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_M5to9.TabIndex = 315
        Me.NotTracked_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_MTotal
        '
        Me.NotHIVPos_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotHIVPos_MTotal.Location = New System.Drawing.Point(1371, 405)
        Me.NotHIVPos_MTotal.Name = "NotHIVPos_MTotal"
        Me.NotHIVPos_MTotal.ReadOnly = True
        Me.NotHIVPos_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_MTotal.TabIndex = 231
        Me.NotHIVPos_MTotal.TabStop = False
        Me.NotHIVPos_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_MLT1
        '
        Me.NotHIVPos_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_MLT1.Location = New System.Drawing.Point(1442, 405)
        Me.NotHIVPos_MLT1.Name = "NotHIVPos_MLT1"
        Me.NotHIVPos_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_MLT1.TabIndex = 232
        Me.NotHIVPos_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M1to4
        '
        Me.NotHIVPos_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M1to4.Location = New System.Drawing.Point(1513, 405)
        Me.NotHIVPos_M1to4.Name = "NotHIVPos_M1to4"
        Me.NotHIVPos_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M1to4.TabIndex = 233
        Me.NotHIVPos_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M5to9
        '
        Me.NotHIVPos_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M5to9.Location = New System.Drawing.Point(1584, 405)
        Me.NotHIVPos_M5to9.Name = "NotHIVPos_M5to9"
        Me.NotHIVPos_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M5to9.TabIndex = 234
        Me.NotHIVPos_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F1to4
        '
        Me.NotHIVPos_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F1to4.Location = New System.Drawing.Point(590, 405)
        Me.NotHIVPos_F1to4.Name = "NotHIVPos_F1to4"
        Me.NotHIVPos_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F1to4.TabIndex = 220
        Me.NotHIVPos_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F5to9
        '
        Me.NotHIVPos_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F5to9.Location = New System.Drawing.Point(661, 405)
        Me.NotHIVPos_F5to9.Name = "NotHIVPos_F5to9"
        Me.NotHIVPos_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F5to9.TabIndex = 221
        Me.NotHIVPos_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F50Plus
        '
        Me.NotHIVPos_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F50Plus.Location = New System.Drawing.Point(1300, 405)
        Me.NotHIVPos_F50Plus.Name = "NotHIVPos_F50Plus"
        Me.NotHIVPos_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F50Plus.TabIndex = 230
        Me.NotHIVPos_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_FTotal
        '
        Me.ReturnBack_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReturnBack_FTotal.Location = New System.Drawing.Point(448, 323)
        Me.ReturnBack_FTotal.Name = "ReturnBack_FTotal"
        Me.ReturnBack_FTotal.ReadOnly = True
        Me.ReturnBack_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_FTotal.TabIndex = 164
        Me.ReturnBack_FTotal.TabStop = False
        Me.ReturnBack_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_FLT1
        '
        Me.ReturnBack_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_FLT1.Location = New System.Drawing.Point(519, 323)
        Me.ReturnBack_FLT1.Name = "ReturnBack_FLT1"
        Me.ReturnBack_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_FLT1.TabIndex = 165
        Me.ReturnBack_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F1to4
        '
        Me.ReturnBack_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F1to4.Location = New System.Drawing.Point(590, 323)
        Me.ReturnBack_F1to4.Name = "ReturnBack_F1to4"
        Me.ReturnBack_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F1to4.TabIndex = 166
        Me.ReturnBack_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F5to9
        '
        Me.ReturnBack_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F5to9.Location = New System.Drawing.Point(661, 323)
        Me.ReturnBack_F5to9.Name = "ReturnBack_F5to9"
        Me.ReturnBack_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F5to9.TabIndex = 167
        Me.ReturnBack_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F50Plus
        '
        Me.ReturnBack_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_F50Plus.Location = New System.Drawing.Point(1300, 323)
        Me.ReturnBack_F50Plus.Name = "ReturnBack_F50Plus"
        Me.ReturnBack_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_F50Plus.TabIndex = 176
        Me.ReturnBack_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_MTotal
        '
        Me.ReturnBack_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReturnBack_MTotal.Location = New System.Drawing.Point(1371, 323)
        Me.ReturnBack_MTotal.Name = "ReturnBack_MTotal"
        Me.ReturnBack_MTotal.ReadOnly = True
        Me.ReturnBack_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_MTotal.TabIndex = 177
        Me.ReturnBack_MTotal.TabStop = False
        Me.ReturnBack_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_MLT1
        '
        Me.ReturnBack_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_MLT1.Location = New System.Drawing.Point(1442, 323)
        Me.ReturnBack_MLT1.Name = "ReturnBack_MLT1"
        Me.ReturnBack_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_MLT1.TabIndex = 178
        Me.ReturnBack_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M1to4
        '
        Me.ReturnBack_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_M1to4.Location = New System.Drawing.Point(1513, 323)
        Me.ReturnBack_M1to4.Name = "ReturnBack_M1to4"
        Me.ReturnBack_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_M1to4.TabIndex = 179
        Me.ReturnBack_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M1to4
        '
        Me.OtherInfectiousDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M1to4.BackColor = System.Drawing.Color.White
        Me.OtherInfectiousDeath_M1to4.Location = New System.Drawing.Point(1513, 754)
        Me.OtherInfectiousDeath_M1to4.Name = "OtherInfectiousDeath_M1to4"
        Me.OtherInfectiousDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M1to4.TabIndex = 6179
        Me.OtherInfectiousDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M5to9
        '
        Me.ReturnBack_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_M5to9.Location = New System.Drawing.Point(1584, 323)
        Me.ReturnBack_M5to9.Name = "ReturnBack_M5to9"
        Me.ReturnBack_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_M5to9.TabIndex = 180
        Me.ReturnBack_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M5to9
        '
        Me.TBDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_M5to9.Location = New System.Drawing.Point(1584, 672)
        Me.TBDeath_M5to9.Name = "TBDeath_M5to9"
        Me.TBDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_M5to9.TabIndex = 369
        Me.TBDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M5to9
        '
        Me.RegisteredAsNew_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_M5to9.Location = New System.Drawing.Point(1584, 487)
        Me.RegisteredAsNew_M5to9.Name = "RegisteredAsNew_M5to9"
        Me.RegisteredAsNew_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_M5to9.TabIndex = 288
        Me.RegisteredAsNew_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M1to4
        '
        Me.RegisteredAsNew_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_M1to4.Location = New System.Drawing.Point(1513, 487)
        Me.RegisteredAsNew_M1to4.Name = "RegisteredAsNew_M1to4"
        Me.RegisteredAsNew_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_M1to4.TabIndex = 287
        Me.RegisteredAsNew_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_MLT1
        '
        Me.RegisteredAsNew_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_MLT1.Location = New System.Drawing.Point(1442, 487)
        Me.RegisteredAsNew_MLT1.Name = "RegisteredAsNew_MLT1"
        Me.RegisteredAsNew_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_MLT1.TabIndex = 286
        Me.RegisteredAsNew_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F50Plus
        '
        Me.RegisteredAsNew_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F50Plus.Location = New System.Drawing.Point(1300, 487)
        Me.RegisteredAsNew_F50Plus.Name = "RegisteredAsNew_F50Plus"
        Me.RegisteredAsNew_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F50Plus.TabIndex = 284
        Me.RegisteredAsNew_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F5to9
        '
        Me.RegisteredAsNew_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F5to9.Location = New System.Drawing.Point(661, 487)
        Me.RegisteredAsNew_F5to9.Name = "RegisteredAsNew_F5to9"
        Me.RegisteredAsNew_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F5to9.TabIndex = 275
        Me.RegisteredAsNew_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F1to4
        '
        Me.RegisteredAsNew_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F1to4.Location = New System.Drawing.Point(590, 487)
        Me.RegisteredAsNew_F1to4.Name = "RegisteredAsNew_F1to4"
        Me.RegisteredAsNew_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F1to4.TabIndex = 274
        Me.RegisteredAsNew_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_FTotal
        '
        Me.RegisteredAsNew_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegisteredAsNew_FTotal.Location = New System.Drawing.Point(448, 487)
        Me.RegisteredAsNew_FTotal.Name = "RegisteredAsNew_FTotal"
        Me.RegisteredAsNew_FTotal.ReadOnly = True
        Me.RegisteredAsNew_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_FTotal.TabIndex = 272
        Me.RegisteredAsNew_FTotal.TabStop = False
        Me.RegisteredAsNew_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_Total
        '
        Me.RegisteredAsNew_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegisteredAsNew_Total.Location = New System.Drawing.Point(377, 487)
        Me.RegisteredAsNew_Total.Name = "RegisteredAsNew_Total"
        Me.RegisteredAsNew_Total.ReadOnly = True
        Me.RegisteredAsNew_Total.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_Total.TabIndex = 271
        Me.RegisteredAsNew_Total.TabStop = False
        Me.RegisteredAsNew_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M5to9
        '
        Me.OtherInfectiousDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M5to9.BackColor = System.Drawing.Color.White
        Me.OtherInfectiousDeath_M5to9.Location = New System.Drawing.Point(1584, 754)
        Me.OtherInfectiousDeath_M5to9.Name = "OtherInfectiousDeath_M5to9"
        Me.OtherInfectiousDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M5to9.TabIndex = 6180
        Me.OtherInfectiousDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M5to9
        '
        Me.Death_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M5to9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M5to9.Location = New System.Drawing.Point(1584, 446)
        Me.Death_M5to9.Name = "Death_M5to9"
        Me.Death_M5to9.ReadOnly = True
        Me.Death_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.Death_M5to9.TabIndex = 261
        Me.Death_M5to9.TabStop = False
        Me.Death_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M1to4
        '
        Me.Death_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M1to4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M1to4.Location = New System.Drawing.Point(1513, 446)
        Me.Death_M1to4.Name = "Death_M1to4"
        Me.Death_M1to4.ReadOnly = True
        Me.Death_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.Death_M1to4.TabIndex = 260
        Me.Death_M1to4.TabStop = False
        Me.Death_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_MLT1
        '
        Me.Death_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_MLT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_MLT1.Location = New System.Drawing.Point(1442, 446)
        Me.Death_MLT1.Name = "Death_MLT1"
        Me.Death_MLT1.ReadOnly = True
        Me.Death_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.Death_MLT1.TabIndex = 259
        Me.Death_MLT1.TabStop = False
        Me.Death_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_MLT1
        '
        Me.OtherInfectiousDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_MLT1.BackColor = System.Drawing.Color.White
        Me.OtherInfectiousDeath_MLT1.Location = New System.Drawing.Point(1442, 754)
        Me.OtherInfectiousDeath_MLT1.Name = "OtherInfectiousDeath_MLT1"
        Me.OtherInfectiousDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_MLT1.TabIndex = 6178
        Me.OtherInfectiousDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_MTotal
        '
        Me.OtherInfectiousDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherInfectiousDeath_MTotal.Location = New System.Drawing.Point(1371, 754)
        Me.OtherInfectiousDeath_MTotal.Name = "OtherInfectiousDeath_MTotal"
        Me.OtherInfectiousDeath_MTotal.ReadOnly = True
        Me.OtherInfectiousDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_MTotal.TabIndex = 6177
        Me.OtherInfectiousDeath_MTotal.TabStop = False
        Me.OtherInfectiousDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_MTotal
        '
        Me.Death_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_MTotal.Location = New System.Drawing.Point(1371, 446)
        Me.Death_MTotal.Name = "Death_MTotal"
        Me.Death_MTotal.ReadOnly = True
        Me.Death_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.Death_MTotal.TabIndex = 258
        Me.Death_MTotal.TabStop = False
        Me.Death_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_FTotal
        '
        Me.OtherInfectiousDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherInfectiousDeath_FTotal.Location = New System.Drawing.Point(448, 754)
        Me.OtherInfectiousDeath_FTotal.Name = "OtherInfectiousDeath_FTotal"
        Me.OtherInfectiousDeath_FTotal.ReadOnly = True
        Me.OtherInfectiousDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_FTotal.TabIndex = 6172
        Me.OtherInfectiousDeath_FTotal.TabStop = False
        Me.OtherInfectiousDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F50Plus
        '
        Me.Death_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F50Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F50Plus.Location = New System.Drawing.Point(1300, 446)
        Me.Death_F50Plus.Name = "Death_F50Plus"
        Me.Death_F50Plus.ReadOnly = True
        Me.Death_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.Death_F50Plus.TabIndex = 257
        Me.Death_F50Plus.TabStop = False
        Me.Death_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_Total
        '
        Me.OtherInfectiousDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherInfectiousDeath_Total.Location = New System.Drawing.Point(377, 754)
        Me.OtherInfectiousDeath_Total.Name = "OtherInfectiousDeath_Total"
        Me.OtherInfectiousDeath_Total.ReadOnly = True
        Me.OtherInfectiousDeath_Total.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_Total.TabIndex = 6171
        Me.OtherInfectiousDeath_Total.TabStop = False
        Me.OtherInfectiousDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F5to9
        '
        Me.Death_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F5to9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F5to9.Location = New System.Drawing.Point(661, 446)
        Me.Death_F5to9.Name = "Death_F5to9"
        Me.Death_F5to9.ReadOnly = True
        Me.Death_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.Death_F5to9.TabIndex = 2
        Me.Death_F5to9.TabStop = False
        Me.Death_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F1to4
        '
        Me.Death_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F1to4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F1to4.Location = New System.Drawing.Point(590, 446)
        Me.Death_F1to4.Name = "Death_F1to4"
        Me.Death_F1to4.ReadOnly = True
        Me.Death_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.Death_F1to4.TabIndex = 247
        Me.Death_F1to4.TabStop = False
        Me.Death_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_FLT1
        '
        Me.Death_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_FLT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_FLT1.Location = New System.Drawing.Point(519, 446)
        Me.Death_FLT1.Name = "Death_FLT1"
        Me.Death_FLT1.ReadOnly = True
        Me.Death_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.Death_FLT1.TabIndex = 246
        Me.Death_FLT1.TabStop = False
        Me.Death_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label147.Location = New System.Drawing.Point(1, 745)
        Me.Label147.Margin = New System.Windows.Forms.Padding(0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(370, 40)
        Me.Label147.TabIndex = 5
        Me.Label147.Text = "HIV disease resulting in other infectious and parasitic disease"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Death_FTotal
        '
        Me.Death_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_FTotal.Location = New System.Drawing.Point(448, 446)
        Me.Death_FTotal.Name = "Death_FTotal"
        Me.Death_FTotal.ReadOnly = True
        Me.Death_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.Death_FTotal.TabIndex = 245
        Me.Death_FTotal.TabStop = False
        Me.Death_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_Total
        '
        Me.Death_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_Total.Location = New System.Drawing.Point(377, 446)
        Me.Death_Total.Name = "Death_Total"
        Me.Death_Total.ReadOnly = True
        Me.Death_Total.Size = New System.Drawing.Size(60, 22)
        Me.Death_Total.TabIndex = 244
        Me.Death_Total.TabStop = False
        Me.Death_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M5to9
        '
        Me.OtherDiseasesDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M5to9.Location = New System.Drawing.Point(1584, 795)
        Me.OtherDiseasesDeath_M5to9.Name = "OtherDiseasesDeath_M5to9"
        Me.OtherDiseasesDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M5to9.TabIndex = 7218
        Me.OtherDiseasesDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_Total
        '
        Me.CancerDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancerDeath_Total.Location = New System.Drawing.Point(377, 713)
        Me.CancerDeath_Total.Name = "CancerDeath_Total"
        Me.CancerDeath_Total.ReadOnly = True
        Me.CancerDeath_Total.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_Total.TabIndex = 379
        Me.CancerDeath_Total.TabStop = False
        Me.CancerDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M1to4
        '
        Me.TBDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_M1to4.Location = New System.Drawing.Point(1513, 672)
        Me.TBDeath_M1to4.Name = "TBDeath_M1to4"
        Me.TBDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_M1to4.TabIndex = 368
        Me.TBDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M1to4
        '
        Me.OtherDiseasesDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M1to4.Location = New System.Drawing.Point(1513, 795)
        Me.OtherDiseasesDeath_M1to4.Name = "OtherDiseasesDeath_M1to4"
        Me.OtherDiseasesDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M1to4.TabIndex = 7217
        Me.OtherDiseasesDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_MLT1
        '
        Me.TBDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_MLT1.Location = New System.Drawing.Point(1442, 672)
        Me.TBDeath_MLT1.Name = "TBDeath_MLT1"
        Me.TBDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_MLT1.TabIndex = 367
        Me.TBDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_MLT1
        '
        Me.OtherDiseasesDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_MLT1.Location = New System.Drawing.Point(1442, 795)
        Me.OtherDiseasesDeath_MLT1.Name = "OtherDiseasesDeath_MLT1"
        Me.OtherDiseasesDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_MLT1.TabIndex = 7216
        Me.OtherDiseasesDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F50Plus
        '
        Me.CancerDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_F50Plus.Location = New System.Drawing.Point(1300, 713)
        Me.CancerDeath_F50Plus.Name = "CancerDeath_F50Plus"
        Me.CancerDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_F50Plus.TabIndex = 7197
        Me.CancerDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F1to4
        '
        Me.CancerDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_F1to4.Location = New System.Drawing.Point(590, 713)
        Me.CancerDeath_F1to4.Name = "CancerDeath_F1to4"
        Me.CancerDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_F1to4.TabIndex = 382
        Me.CancerDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M5to9
        '
        Me.CancerDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_M5to9.Location = New System.Drawing.Point(1584, 713)
        Me.CancerDeath_M5to9.Name = "CancerDeath_M5to9"
        Me.CancerDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_M5to9.TabIndex = 7200
        Me.CancerDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_MTotal
        '
        Me.OtherDiseasesDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherDiseasesDeath_MTotal.Location = New System.Drawing.Point(1371, 795)
        Me.OtherDiseasesDeath_MTotal.Name = "OtherDiseasesDeath_MTotal"
        Me.OtherDiseasesDeath_MTotal.ReadOnly = True
        Me.OtherDiseasesDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_MTotal.TabIndex = 6190
        Me.OtherDiseasesDeath_MTotal.TabStop = False
        Me.OtherDiseasesDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M5to9
        '
        Me.RegularAttend_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M5to9.Location = New System.Drawing.Point(1584, 282)
        Me.RegularAttend_M5to9.Name = "RegularAttend_M5to9"
        Me.RegularAttend_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M5to9.TabIndex = 153
        Me.RegularAttend_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M1to4
        '
        Me.PromiseToCome_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M1to4.Location = New System.Drawing.Point(1513, 241)
        Me.PromiseToCome_M1to4.Name = "PromiseToCome_M1to4"
        Me.PromiseToCome_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M1to4.TabIndex = 125
        Me.PromiseToCome_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F50Plus
        '
        Me.OtherDiseasesDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F50Plus.Location = New System.Drawing.Point(1300, 795)
        Me.OtherDiseasesDeath_F50Plus.Name = "OtherDiseasesDeath_F50Plus"
        Me.OtherDiseasesDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F50Plus.TabIndex = 7215
        Me.OtherDiseasesDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M1to4
        '
        Me.SelfTO_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M1to4.BackColor = System.Drawing.Color.White
        Me.SelfTO_M1to4.Location = New System.Drawing.Point(1513, 200)
        Me.SelfTO_M1to4.Name = "SelfTO_M1to4"
        Me.SelfTO_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M1to4.TabIndex = 98
        Me.SelfTO_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_MLT1
        '
        Me.CancerDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_MLT1.Location = New System.Drawing.Point(1442, 713)
        Me.CancerDeath_MLT1.Name = "CancerDeath_MLT1"
        Me.CancerDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_MLT1.TabIndex = 7198
        Me.CancerDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_MTotal
        '
        Me.CancerDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancerDeath_MTotal.Location = New System.Drawing.Point(1371, 713)
        Me.CancerDeath_MTotal.Name = "CancerDeath_MTotal"
        Me.CancerDeath_MTotal.ReadOnly = True
        Me.CancerDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_MTotal.TabIndex = 6164
        Me.CancerDeath_MTotal.TabStop = False
        Me.CancerDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F5to9
        '
        Me.OtherDiseasesDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F5to9.Location = New System.Drawing.Point(661, 795)
        Me.OtherDiseasesDeath_F5to9.Name = "OtherDiseasesDeath_F5to9"
        Me.OtherDiseasesDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F5to9.TabIndex = 7210
        Me.OtherDiseasesDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M5to9
        '
        Me.NetLoss_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M5to9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M5to9.Location = New System.Drawing.Point(1584, 77)
        Me.NetLoss_M5to9.Name = "NetLoss_M5to9"
        Me.NetLoss_M5to9.ReadOnly = True
        Me.NetLoss_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M5to9.TabIndex = 18
        Me.NetLoss_M5to9.TabStop = False
        Me.NetLoss_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M1to4
        '
        Me.RegularAttend_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_M1to4.Location = New System.Drawing.Point(1513, 282)
        Me.RegularAttend_M1to4.Name = "RegularAttend_M1to4"
        Me.RegularAttend_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_M1to4.TabIndex = 152
        Me.RegularAttend_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_MLT1
        '
        Me.RegularAttend_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_MLT1.Location = New System.Drawing.Point(1442, 282)
        Me.RegularAttend_MLT1.Name = "RegularAttend_MLT1"
        Me.RegularAttend_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_MLT1.TabIndex = 151
        Me.RegularAttend_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F1to4
        '
        Me.OtherDiseasesDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F1to4.Location = New System.Drawing.Point(590, 795)
        Me.OtherDiseasesDeath_F1to4.Name = "OtherDiseasesDeath_F1to4"
        Me.OtherDiseasesDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F1to4.TabIndex = 7209
        Me.OtherDiseasesDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_MTotal
        '
        Me.RegularAttend_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegularAttend_MTotal.Location = New System.Drawing.Point(1371, 282)
        Me.RegularAttend_MTotal.Name = "RegularAttend_MTotal"
        Me.RegularAttend_MTotal.ReadOnly = True
        Me.RegularAttend_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_MTotal.TabIndex = 150
        Me.RegularAttend_MTotal.TabStop = False
        Me.RegularAttend_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F50Plus
        '
        Me.TBDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F50Plus.Location = New System.Drawing.Point(1300, 672)
        Me.TBDeath_F50Plus.Name = "TBDeath_F50Plus"
        Me.TBDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F50Plus.TabIndex = 365
        Me.TBDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label148.Location = New System.Drawing.Point(1, 663)
        Me.Label148.Margin = New System.Windows.Forms.Padding(0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(370, 40)
        Me.Label148.TabIndex = 2
        Me.Label148.Text = "HIV disease resulting in TB"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OtherDiseasesDeath_FLT1
        '
        Me.OtherDiseasesDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_FLT1.Location = New System.Drawing.Point(519, 795)
        Me.OtherDiseasesDeath_FLT1.Name = "OtherDiseasesDeath_FLT1"
        Me.OtherDiseasesDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_FLT1.TabIndex = 7208
        Me.OtherDiseasesDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M1to4
        '
        Me.CancerDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_M1to4.Location = New System.Drawing.Point(1513, 713)
        Me.CancerDeath_M1to4.Name = "CancerDeath_M1to4"
        Me.CancerDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_M1to4.TabIndex = 7199
        Me.CancerDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F5to9
        '
        Me.TBDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F5to9.Location = New System.Drawing.Point(661, 672)
        Me.TBDeath_F5to9.Name = "TBDeath_F5to9"
        Me.TBDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F5to9.TabIndex = 356
        Me.TBDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label149.Location = New System.Drawing.Point(1, 704)
        Me.Label149.Margin = New System.Windows.Forms.Padding(0)
        Me.Label149.Name = "Label149"
    End Sub

End Class
