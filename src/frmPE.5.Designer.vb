Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        OptOut_F45to49.TabIndex = 202
        OptOut_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F40to44
        '
        SelfTO_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_F40to44.Location = New System.Drawing.Point(1158, 200)
        SelfTO_F40to44.Name = "SelfTO_F40to44"
        SelfTO_F40to44.Size = New System.Drawing.Size(60, 22)
        SelfTO_F40to44.TabIndex = 93
        SelfTO_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F40to44
        '
        OptOut_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F40to44.Location = New System.Drawing.Point(1158, 364)
        OptOut_F40to44.Name = "OptOut_F40to44"
        OptOut_F40to44.Size = New System.Drawing.Size(60, 22)
        OptOut_F40to44.TabIndex = 201
        OptOut_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M40to44
        '
        NetLoss_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_M40to44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_M40to44.Location = New System.Drawing.Point(2081, 77)
        NetLoss_M40to44.Name = "NetLoss_M40to44"
        NetLoss_M40to44.ReadOnly = True
        NetLoss_M40to44.Size = New System.Drawing.Size(60, 22)
        NetLoss_M40to44.TabIndex = 25
        NetLoss_M40to44.TabStop = False
        NetLoss_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F35to39
        '
        OptOut_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F35to39.Location = New System.Drawing.Point(1087, 364)
        OptOut_F35to39.Name = "OptOut_F35to39"
        OptOut_F35to39.Size = New System.Drawing.Size(60, 22)
        OptOut_F35to39.TabIndex = 200
        OptOut_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F35to39
        '
        SelfTO_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_F35to39.Location = New System.Drawing.Point(1087, 200)
        SelfTO_F35to39.Name = "SelfTO_F35to39"
        SelfTO_F35to39.Size = New System.Drawing.Size(60, 22)
        SelfTO_F35to39.TabIndex = 92
        SelfTO_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F30to34
        '
        OptOut_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F30to34.Location = New System.Drawing.Point(1016, 364)
        OptOut_F30to34.Name = "OptOut_F30to34"
        OptOut_F30to34.Size = New System.Drawing.Size(60, 22)
        OptOut_F30to34.TabIndex = 199
        OptOut_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Label52.ForeColor = System.Drawing.Color.Blue
        Label52.Location = New System.Drawing.Point(1227, 622)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(64, 40)
        Label52.TabIndex = 6374
        Label52.Text = "45-49 years"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReturnBack_M45to49
        '
        ReturnBack_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M45to49.Location = New System.Drawing.Point(2152, 323)
        ReturnBack_M45to49.Name = "ReturnBack_M45to49"
        ReturnBack_M45to49.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M45to49.TabIndex = 188
        ReturnBack_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F30to34
        '
        SelfTO_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_F30to34.Location = New System.Drawing.Point(1016, 200)
        SelfTO_F30to34.Name = "SelfTO_F30to34"
        SelfTO_F30to34.Size = New System.Drawing.Size(60, 22)
        SelfTO_F30to34.TabIndex = 91
        SelfTO_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M40to44
        '
        ReturnBack_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M40to44.BackColor = System.Drawing.Color.White
        ReturnBack_M40to44.Location = New System.Drawing.Point(2081, 323)
        ReturnBack_M40to44.Name = "ReturnBack_M40to44"
        ReturnBack_M40to44.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M40to44.TabIndex = 187
        ReturnBack_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M35to39
        '
        NetLoss_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_M35to39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_M35to39.Location = New System.Drawing.Point(2010, 77)
        NetLoss_M35to39.Name = "NetLoss_M35to39"
        NetLoss_M35to39.ReadOnly = True
        NetLoss_M35to39.Size = New System.Drawing.Size(60, 22)
        NetLoss_M35to39.TabIndex = 24
        NetLoss_M35to39.TabStop = False
        NetLoss_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M35to39
        '
        ReturnBack_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M35to39.Location = New System.Drawing.Point(2010, 323)
        ReturnBack_M35to39.Name = "ReturnBack_M35to39"
        ReturnBack_M35to39.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M35to39.TabIndex = 186
        ReturnBack_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M30to34
        '
        ReturnBack_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M30to34.Location = New System.Drawing.Point(1939, 323)
        ReturnBack_M30to34.Name = "ReturnBack_M30to34"
        ReturnBack_M30to34.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M30to34.TabIndex = 185
        ReturnBack_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Label59.ForeColor = System.Drawing.Color.Blue
        Label59.Location = New System.Drawing.Point(1085, 27)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(64, 40)
        Label59.TabIndex = 6380
        Label59.Text = "35-39 years"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReturnBack_F45to49
        '
        ReturnBack_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_F45to49.Location = New System.Drawing.Point(1229, 323)
        ReturnBack_F45to49.Name = "ReturnBack_F45to49"
        ReturnBack_F45to49.Size = New System.Drawing.Size(60, 22)
        ReturnBack_F45to49.TabIndex = 175
        ReturnBack_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F40to44
        '
        ReturnBack_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_F40to44.Location = New System.Drawing.Point(1158, 323)
        ReturnBack_F40to44.Name = "ReturnBack_F40to44"
        ReturnBack_F40to44.Size = New System.Drawing.Size(60, 22)
        ReturnBack_F40to44.TabIndex = 174
        ReturnBack_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F30to34
        '
        NetLoss_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_F30to34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_F30to34.Location = New System.Drawing.Point(1016, 77)
        NetLoss_F30to34.Name = "NetLoss_F30to34"
        NetLoss_F30to34.ReadOnly = True
        NetLoss_F30to34.Size = New System.Drawing.Size(60, 22)
        NetLoss_F30to34.TabIndex = 10
        NetLoss_F30to34.TabStop = False
        NetLoss_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F35to39
        '
        ReturnBack_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_F35to39.Location = New System.Drawing.Point(1087, 323)
        ReturnBack_F35to39.Name = "ReturnBack_F35to39"
        ReturnBack_F35to39.Size = New System.Drawing.Size(60, 22)
        ReturnBack_F35to39.TabIndex = 173
        ReturnBack_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M50Plus
        '
        NotConfirmTO_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M50Plus.Location = New System.Drawing.Point(2254, 159)
        NotConfirmTO_M50Plus.Name = "NotConfirmTO_M50Plus"
        NotConfirmTO_M50Plus.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M50Plus.TabIndex = 81
        NotConfirmTO_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_F30to34
        '
        ReturnBack_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_F30to34.Location = New System.Drawing.Point(1016, 323)
        ReturnBack_F30to34.Name = "ReturnBack_F30to34"
        ReturnBack_F30to34.Size = New System.Drawing.Size(60, 22)
        ReturnBack_F30to34.TabIndex = 172
        ReturnBack_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M30to34
        '
        NetLoss_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_M30to34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_M30to34.Location = New System.Drawing.Point(1939, 77)
        NetLoss_M30to34.Name = "NetLoss_M30to34"
        NetLoss_M30to34.ReadOnly = True
        NetLoss_M30to34.Size = New System.Drawing.Size(60, 22)
        NetLoss_M30to34.TabIndex = 23
        NetLoss_M30to34.TabStop = False
        NetLoss_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M45to49
        '
        RegularAttend_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_M45to49.Location = New System.Drawing.Point(2152, 282)
        RegularAttend_M45to49.Name = "RegularAttend_M45to49"
        RegularAttend_M45to49.Size = New System.Drawing.Size(60, 22)
        RegularAttend_M45to49.TabIndex = 161
        RegularAttend_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M45to49
        '
        NotConfirmTO_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M45to49.Location = New System.Drawing.Point(2152, 159)
        NotConfirmTO_M45to49.Name = "NotConfirmTO_M45to49"
        NotConfirmTO_M45to49.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M45to49.TabIndex = 80
        NotConfirmTO_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M40to44
        '
        RegularAttend_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_M40to44.Location = New System.Drawing.Point(2081, 282)
        RegularAttend_M40to44.Name = "RegularAttend_M40to44"
        RegularAttend_M40to44.Size = New System.Drawing.Size(60, 22)
        RegularAttend_M40to44.TabIndex = 160
        RegularAttend_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Label54.ForeColor = System.Drawing.Color.Blue
        Label54.Location = New System.Drawing.Point(2079, 622)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(64, 40)
        Label54.TabIndex = 6379
        Label54.Text = "40-44 years"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegularAttend_M35to39
        '
        RegularAttend_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_M35to39.BackColor = System.Drawing.Color.White
        RegularAttend_M35to39.Location = New System.Drawing.Point(2010, 282)
        RegularAttend_M35to39.Name = "RegularAttend_M35to39"
        RegularAttend_M35to39.Size = New System.Drawing.Size(60, 22)
        RegularAttend_M35to39.TabIndex = 159
        RegularAttend_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M40to44
        '
        NotConfirmTO_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M40to44.Location = New System.Drawing.Point(2081, 159)
        NotConfirmTO_M40to44.Name = "NotConfirmTO_M40to44"
        NotConfirmTO_M40to44.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M40to44.TabIndex = 79
        NotConfirmTO_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M30to34
        '
        RegularAttend_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_M30to34.Location = New System.Drawing.Point(1939, 282)
        RegularAttend_M30to34.Name = "RegularAttend_M30to34"
        RegularAttend_M30to34.Size = New System.Drawing.Size(60, 22)
        RegularAttend_M30to34.TabIndex = 158
        RegularAttend_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F45to49
        '
        NetLoss_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_F45to49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_F45to49.Location = New System.Drawing.Point(1229, 77)
        NetLoss_F45to49.Name = "NetLoss_F45to49"
        NetLoss_F45to49.ReadOnly = True
        NetLoss_F45to49.Size = New System.Drawing.Size(60, 22)
        NetLoss_F45to49.TabIndex = 13
        NetLoss_F45to49.TabStop = False
        NetLoss_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F45to49
        '
        RegularAttend_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_F45to49.Location = New System.Drawing.Point(1229, 282)
        RegularAttend_F45to49.Name = "RegularAttend_F45to49"
        RegularAttend_F45to49.Size = New System.Drawing.Size(60, 22)
        RegularAttend_F45to49.TabIndex = 148
        RegularAttend_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M35to39
        '
        NotConfirmTO_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M35to39.Location = New System.Drawing.Point(2010, 159)
        NotConfirmTO_M35to39.Name = "NotConfirmTO_M35to39"
        NotConfirmTO_M35to39.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M35to39.TabIndex = 78
        NotConfirmTO_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F40to44
        '
        RegularAttend_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_F40to44.Location = New System.Drawing.Point(1158, 282)
        RegularAttend_F40to44.Name = "RegularAttend_F40to44"
        RegularAttend_F40to44.Size = New System.Drawing.Size(60, 22)
        RegularAttend_F40to44.TabIndex = 147
        RegularAttend_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Label60.ForeColor = System.Drawing.Color.Blue
        Label60.Location = New System.Drawing.Point(1014, 27)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(64, 40)
        Label60.TabIndex = 6381
        Label60.Text = "30-34 years"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_M30to34
        '
        NotConfirmTO_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M30to34.Location = New System.Drawing.Point(1939, 159)
        NotConfirmTO_M30to34.Name = "NotConfirmTO_M30to34"
        NotConfirmTO_M30to34.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M30to34.TabIndex = 77
        NotConfirmTO_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F40to44
        '
        NetLoss_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_F40to44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_F40to44.Location = New System.Drawing.Point(1158, 77)
        NetLoss_F40to44.Name = "NetLoss_F40to44"
        NetLoss_F40to44.ReadOnly = True
        NetLoss_F40to44.Size = New System.Drawing.Size(60, 22)
        NetLoss_F40to44.TabIndex = 12
        NetLoss_F40to44.TabStop = False
        NetLoss_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M25to29
        '
        NotConfirmTO_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M25to29.Location = New System.Drawing.Point(1868, 159)
        NotConfirmTO_M25to29.Name = "NotConfirmTO_M25to29"
        NotConfirmTO_M25to29.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M25to29.TabIndex = 76
        NotConfirmTO_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Label51.ForeColor = System.Drawing.Color.Blue
        Label51.Location = New System.Drawing.Point(1156, 622)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(64, 40)
        Label51.TabIndex = 6375
        Label51.Text = "40-44 years"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_M20to24
        '
        NotConfirmTO_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M20to24.Location = New System.Drawing.Point(1797, 159)
        NotConfirmTO_M20to24.Name = "NotConfirmTO_M20to24"
        NotConfirmTO_M20to24.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M20to24.TabIndex = 75
        NotConfirmTO_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F35to39
        '
        NetLoss_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_F35to39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_F35to39.Location = New System.Drawing.Point(1087, 77)
        NetLoss_F35to39.Name = "NetLoss_F35to39"
        NetLoss_F35to39.ReadOnly = True
        NetLoss_F35to39.Size = New System.Drawing.Size(60, 22)
        NetLoss_F35to39.TabIndex = 11
        NetLoss_F35to39.TabStop = False
        NetLoss_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_M15to19
        '
        NotConfirmTO_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M15to19.Location = New System.Drawing.Point(1726, 159)
        NotConfirmTO_M15to19.Name = "NotConfirmTO_M15to19"
        NotConfirmTO_M15to19.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M15to19.TabIndex = 74
        NotConfirmTO_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Label55.ForeColor = System.Drawing.Color.Blue
        Label55.Location = New System.Drawing.Point(2008, 622)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(64, 40)
        Label55.TabIndex = 6380
        Label55.Text = "35-39 years"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_M10to14
        '
        NotConfirmTO_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M10to14.Location = New System.Drawing.Point(1655, 159)
        NotConfirmTO_M10to14.Name = "NotConfirmTO_M10to14"
        NotConfirmTO_M10to14.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M10to14.TabIndex = 73
        NotConfirmTO_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Label50.ForeColor = System.Drawing.Color.Blue
        Label50.Location = New System.Drawing.Point(1085, 622)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(64, 40)
        Label50.TabIndex = 6376
        Label50.Text = "35-39 years"
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_M5to9
        '
        NotConfirmTO_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M5to9.Location = New System.Drawing.Point(1584, 159)
        NotConfirmTO_M5to9.Name = "NotConfirmTO_M5to9"
        NotConfirmTO_M5to9.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M5to9.TabIndex = 72
        NotConfirmTO_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Label56.ForeColor = System.Drawing.Color.Blue
        Label56.Location = New System.Drawing.Point(1937, 622)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(64, 40)
        Label56.TabIndex = 6381
        Label56.Text = "30-34 years"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_M1to4
        '
        NotConfirmTO_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_M1to4.Location = New System.Drawing.Point(1513, 159)
        NotConfirmTO_M1to4.Name = "NotConfirmTO_M1to4"
        NotConfirmTO_M1to4.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_M1to4.TabIndex = 71
        NotConfirmTO_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Label49.ForeColor = System.Drawing.Color.Blue
        Label49.Location = New System.Drawing.Point(1014, 622)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(64, 40)
        Label49.TabIndex = 6377
        Label49.Text = "30-34 years"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotConfirmTO_MLT1
        '
        NotConfirmTO_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_MLT1.Location = New System.Drawing.Point(1442, 159)
        NotConfirmTO_MLT1.Name = "NotConfirmTO_MLT1"
        NotConfirmTO_MLT1.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_MLT1.TabIndex = 70
        NotConfirmTO_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.SystemColors.ButtonFace
        Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label46.Location = New System.Drawing.Point(1, 909)
        Label46.Margin = New System.Windows.Forms.Padding(0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(370, 40)
        Label46.TabIndex = 140
        Label46.Text = "Unknown Cause"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.BackColor = System.Drawing.SystemColors.ButtonFace
        Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label47.Location = New System.Drawing.Point(1, 868)
        Label47.Margin = New System.Windows.Forms.Padding(0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(370, 40)
        Label47.TabIndex = 141
        Label47.Text = "Non-natural causes"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotConfirmTO_F50Plus
        '
        NotConfirmTO_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F50Plus.Location = New System.Drawing.Point(1300, 159)
        NotConfirmTO_F50Plus.Name = "NotConfirmTO_F50Plus"
        NotConfirmTO_F50Plus.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F50Plus.TabIndex = 68
        NotConfirmTO_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.SystemColors.ButtonFace
        Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label48.Location = New System.Drawing.Point(1, 827)
        Label48.Margin = New System.Windows.Forms.Padding(0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(370, 40)
        Label48.TabIndex = 142
        Label48.Text = "Other natural causes"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotConfirmTO_F45to49
        '
        NotConfirmTO_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F45to49.Location = New System.Drawing.Point(1229, 159)
        NotConfirmTO_F45to49.Name = "NotConfirmTO_F45to49"
        NotConfirmTO_F45to49.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F45to49.TabIndex = 67
        NotConfirmTO_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.SystemColors.ButtonFace
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Label45.Location = New System.Drawing.Point(4, 150)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(364, 40)
        Label45.TabIndex = 5
        Label45.Text = "Not Confirmed Transfer Out (Client is documented as TO, but confirmation not done " & _
            "at the destination facility)"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OtherDiseasesDeath_M25to29
        '
        OtherDiseasesDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_M25to29.Location = New System.Drawing.Point(1868, 795)
        OtherDiseasesDeath_M25to29.Name = "OtherDiseasesDeath_M25to29"
        OtherDiseasesDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_M25to29.TabIndex = 7222
        OtherDiseasesDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F35to39
        '
        NotConfirmTO_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F35to39.Location = New System.Drawing.Point(1087, 159)
        NotConfirmTO_F35to39.Name = "NotConfirmTO_F35to39"
        NotConfirmTO_F35to39.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F35to39.TabIndex = 65
        NotConfirmTO_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M20to24
        '
        OtherDiseasesDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_M20to24.Location = New System.Drawing.Point(1797, 795)
        OtherDiseasesDeath_M20to24.Name = "OtherDiseasesDeath_M20to24"
        OtherDiseasesDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_M20to24.TabIndex = 7221
        OtherDiseasesDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F25to29
        '
        NotConfirmTO_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F25to29.Location = New System.Drawing.Point(945, 159)
        NotConfirmTO_F25to29.Name = "NotConfirmTO_F25to29"
        NotConfirmTO_F25to29.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F25to29.TabIndex = 63
        NotConfirmTO_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M15to19
        '
        OtherDiseasesDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_M15to19.Location = New System.Drawing.Point(1726, 795)
        OtherDiseasesDeath_M15to19.Name = "OtherDiseasesDeath_M15to19"
        OtherDiseasesDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_M15to19.TabIndex = 7220
        OtherDiseasesDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F20to24
        '
        NotConfirmTO_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F20to24.Location = New System.Drawing.Point(874, 159)
        NotConfirmTO_F20to24.Name = "NotConfirmTO_F20to24"
        NotConfirmTO_F20to24.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F20to24.TabIndex = 62
        NotConfirmTO_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M10to14
        '
        OtherDiseasesDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_M10to14.Location = New System.Drawing.Point(1655, 795)
        OtherDiseasesDeath_M10to14.Name = "OtherDiseasesDeath_M10to14"
        OtherDiseasesDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_M10to14.TabIndex = 7219
        OtherDiseasesDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F15to19
        '
        NotConfirmTO_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F15to19.Location = New System.Drawing.Point(803, 159)
        NotConfirmTO_F15to19.Name = "NotConfirmTO_F15to19"
        NotConfirmTO_F15to19.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F15to19.TabIndex = 61
        NotConfirmTO_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F25to29
        '
        OtherDiseasesDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_F25to29.Location = New System.Drawing.Point(945, 795)
        OtherDiseasesDeath_F25to29.Name = "OtherDiseasesDeath_F25to29"
        OtherDiseasesDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_F25to29.TabIndex = 7214
        OtherDiseasesDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F10to14
        '
        NotConfirmTO_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F10to14.Location = New System.Drawing.Point(732, 159)
        NotConfirmTO_F10to14.Name = "NotConfirmTO_F10to14"
        NotConfirmTO_F10to14.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F10to14.TabIndex = 60
        NotConfirmTO_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F20to24
        '
        OtherDiseasesDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_F20to24.Location = New System.Drawing.Point(874, 795)
        OtherDiseasesDeath_F20to24.Name = "OtherDiseasesDeath_F20to24"
        OtherDiseasesDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_F20to24.TabIndex = 7213
        OtherDiseasesDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F5to9
        '
        NotConfirmTO_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F5to9.Location = New System.Drawing.Point(661, 159)
        NotConfirmTO_F5to9.Name = "NotConfirmTO_F5to9"
        NotConfirmTO_F5to9.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F5to9.TabIndex = 59
        NotConfirmTO_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F1to4
        '
        NotConfirmTO_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F1to4.Location = New System.Drawing.Point(590, 159)
        NotConfirmTO_F1to4.Name = "NotConfirmTO_F1to4"
        NotConfirmTO_F1to4.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F1to4.TabIndex = 58
        NotConfirmTO_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F10to14
        '
        OtherDiseasesDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_F10to14.Location = New System.Drawing.Point(732, 795)
        OtherDiseasesDeath_F10to14.Name = "OtherDiseasesDeath_F10to14"
        OtherDiseasesDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_F10to14.TabIndex = 7211
        OtherDiseasesDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_FLT1
        '
        NotConfirmTO_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_FLT1.Location = New System.Drawing.Point(519, 159)
        NotConfirmTO_FLT1.Name = "NotConfirmTO_FLT1"
        NotConfirmTO_FLT1.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_FLT1.TabIndex = 57
        NotConfirmTO_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M25to29
        '
        OtherInfectiousDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_M25to29.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_M25to29.Location = New System.Drawing.Point(1868, 754)
        OtherInfectiousDeath_M25to29.Name = "OtherInfectiousDeath_M25to29"
        OtherInfectiousDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_M25to29.TabIndex = 6382
        OtherInfectiousDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_FTotal
        '
        NotConfirmTO_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NotConfirmTO_FTotal.Location = New System.Drawing.Point(448, 159)
        NotConfirmTO_FTotal.Name = "NotConfirmTO_FTotal"
        NotConfirmTO_FTotal.ReadOnly = True
        NotConfirmTO_FTotal.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_FTotal.TabIndex = 56
        NotConfirmTO_FTotal.TabStop = False
        NotConfirmTO_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M20to24
        '
        OtherInfectiousDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_M20to24.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_M20to24.Location = New System.Drawing.Point(1797, 754)
        OtherInfectiousDeath_M20to24.Name = "OtherInfectiousDeath_M20to24"
        OtherInfectiousDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_M20to24.TabIndex = 6381
        OtherInfectiousDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M15to19
        '
        OtherInfectiousDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_M15to19.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_M15to19.Location = New System.Drawing.Point(1726, 754)
        OtherInfectiousDeath_M15to19.Name = "OtherInfectiousDeath_M15to19"
        OtherInfectiousDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_M15to19.TabIndex = 6380
        OtherInfectiousDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M45to49
        '
        ConfirmTO_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        ConfirmTO_M45to49.Location = New System.Drawing.Point(2152, 118)
        ConfirmTO_M45to49.Name = "ConfirmTO_M45to49"
        ConfirmTO_M45to49.Size = New System.Drawing.Size(60, 22)
        ConfirmTO_M45to49.TabIndex = 53
        ConfirmTO_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M10to14
        '
        OtherInfectiousDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_M10to14.BackColor = System.Drawing.Color.White
        OtherInfectiousDeath_M10to14.Location = New System.Drawing.Point(1655, 754)
        OtherInfectiousDeath_M10to14.Name = "OtherInfectiousDeath_M10to14"
        OtherInfectiousDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_M10to14.TabIndex = 6379
        OtherInfectiousDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M40to44
        '
        ConfirmTO_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        ConfirmTO_M40to44.Location = New System.Drawing.Point(2081, 118)
        ConfirmTO_M40to44.Name = "ConfirmTO_M40to44"
        ConfirmTO_M40to44.Size = New System.Drawing.Size(60, 22)
        ConfirmTO_M40to44.TabIndex = 52
        ConfirmTO_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Label145.AutoSize = True
        Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Label145.ForeColor = System.Drawing.Color.Blue
        Label145.Location = New System.Drawing.Point(1866, 622)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(64, 40)
        Label145.TabIndex = 6377
        Label145.Text = "25-29 years"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Label144.ForeColor = System.Drawing.Color.Blue
        Label144.Location = New System.Drawing.Point(1795, 622)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(64, 40)
        Label144.TabIndex = 6376
        Label144.Text = "20-24 years"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Label143.ForeColor = System.Drawing.Color.Blue
        Label143.Location = New System.Drawing.Point(1724, 622)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(64, 40)
        Label143.TabIndex = 6375
        Label143.Text = "15-19 years"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Label142.ForeColor = System.Drawing.Color.Blue
        Label142.Location = New System.Drawing.Point(1653, 622)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(64, 40)
        Label142.TabIndex = 6374
        Label142.Text = "10-14 years"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Label141.AutoSize = True
        Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Label141.ForeColor = System.Drawing.Color.Blue
        Label141.Location = New System.Drawing.Point(943, 622)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(64, 40)
        Label141.TabIndex = 6373
        Label141.Text = "25-29 years"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Label140.ForeColor = System.Drawing.Color.Blue
        Label140.Location = New System.Drawing.Point(872, 622)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(64, 40)
        Label140.TabIndex = 6372
        Label140.Text = "20-24 years"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Label139.ForeColor = System.Drawing.Color.Blue
        Label139.Location = New System.Drawing.Point(801, 622)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(64, 40)
        Label139.TabIndex = 6371
        Label139.Text = "15-19 years"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Label138.AutoSize = True
        Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Label138.ForeColor = System.Drawing.Color.Blue
        Label138.Location = New System.Drawing.Point(730, 622)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(64, 40)
        Label138.TabIndex = 6370
        Label138.Text = "10-14 years"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotTracked_M25to29
        '
        NotTracked_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M25to29.Location = New System.Drawing.Point(1868, 528)
        NotTracked_M25to29.Name = "NotTracked_M25to29"
        NotTracked_M25to29.Size = New System.Drawing.Size(60, 22)
        NotTracked_M25to29.TabIndex = 319
        NotTracked_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M20to24
        '
        NotTracked_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M20to24.Location = New System.Drawing.Point(1797, 528)
        NotTracked_M20to24.Name = "NotTracked_M20to24"
        NotTracked_M20to24.Size = New System.Drawing.Size(60, 22)
        NotTracked_M20to24.TabIndex = 318
        NotTracked_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M15to19
        '
        NotTracked_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M15to19.Location = New System.Drawing.Point(1726, 528)
        NotTracked_M15to19.Name = "NotTracked_M15to19"
        NotTracked_M15to19.Size = New System.Drawing.Size(60, 22)
        NotTracked_M15to19.TabIndex = 317
        NotTracked_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M10to14
        '
        NotTracked_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M10to14.Location = New System.Drawing.Point(1655, 528)
        NotTracked_M10to14.Name = "NotTracked_M10to14"
        NotTracked_M10to14.Size = New System.Drawing.Size(60, 22)
        NotTracked_M10to14.TabIndex = 316
        NotTracked_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F25to29
        '
        NotTracked_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_F25to29.Location = New System.Drawing.Point(945, 528)
        NotTracked_F25to29.Name = "NotTracked_F25to29"
        NotTracked_F25to29.Size = New System.Drawing.Size(60, 22)
        NotTracked_F25to29.TabIndex = 306
        NotTracked_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F20to24
        '
        NotTracked_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_F20to24.Location = New System.Drawing.Point(874, 528)
        NotTracked_F20to24.Name = "NotTracked_F20to24"
        NotTracked_F20to24.Size = New System.Drawing.Size(60, 22)
        NotTracked_F20to24.TabIndex = 305
        NotTracked_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F15to19
        '
        NotTracked_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_F15to19.Location = New System.Drawing.Point(803, 528)
        NotTracked_F15to19.Name = "NotTracked_F15to19"
        NotTracked_F15to19.Size = New System.Drawing.Size(60, 22)
        NotTracked_F15to19.TabIndex = 304
        NotTracked_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F10to14
        '
        NotTracked_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_F10to14.Location = New System.Drawing.Point(732, 528)
        NotTracked_F10to14.Name = "NotTracked_F10to14"
        NotTracked_F10to14.Size = New System.Drawing.Size(60, 22)
        NotTracked_F10to14.TabIndex = 303
        NotTracked_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M25to29
        '
        RegisteredAsNew_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M25to29.Location = New System.Drawing.Point(1868, 487)
        RegisteredAsNew_M25to29.Name = "RegisteredAsNew_M25to29"
        RegisteredAsNew_M25to29.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M25to29.TabIndex = 292
        RegisteredAsNew_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M20to24
        '
        RegisteredAsNew_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M20to24.Location = New System.Drawing.Point(1797, 487)
        RegisteredAsNew_M20to24.Name = "RegisteredAsNew_M20to24"
        RegisteredAsNew_M20to24.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M20to24.TabIndex = 291
        RegisteredAsNew_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M15to19
        '
        RegisteredAsNew_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M15to19.Location = New System.Drawing.Point(1726, 487)
        RegisteredAsNew_M15to19.Name = "RegisteredAsNew_M15to19"
        RegisteredAsNew_M15to19.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M15to19.TabIndex = 290
        RegisteredAsNew_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M10to14
        '
        RegisteredAsNew_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M10to14.Location = New System.Drawing.Point(1655, 487)
        RegisteredAsNew_M10to14.Name = "RegisteredAsNew_M10to14"
        RegisteredAsNew_M10to14.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M10to14.TabIndex = 289
        RegisteredAsNew_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F25to29
        '
        RegisteredAsNew_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_F25to29.Location = New System.Drawing.Point(945, 487)
        RegisteredAsNew_F25to29.Name = "RegisteredAsNew_F25to29"
        RegisteredAsNew_F25to29.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_F25to29.TabIndex = 279
        RegisteredAsNew_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F20to24
        '
        RegisteredAsNew_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_F20to24.Location = New System.Drawing.Point(874, 487)
        RegisteredAsNew_F20to24.Name = "RegisteredAsNew_F20to24"
        RegisteredAsNew_F20to24.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_F20to24.TabIndex = 278
        RegisteredAsNew_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F15to19
        '
        RegisteredAsNew_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_F15to19.Location = New System.Drawing.Point(803, 487)
        RegisteredAsNew_F15to19.Name = "RegisteredAsNew_F15to19"
        RegisteredAsNew_F15to19.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_F15to19.TabIndex = 277
        RegisteredAsNew_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F10to14
        '
        RegisteredAsNew_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_F10to14.Location = New System.Drawing.Point(732, 487)
        RegisteredAsNew_F10to14.Name = "RegisteredAsNew_F10to14"
        RegisteredAsNew_F10to14.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_F10to14.TabIndex = 276
        RegisteredAsNew_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M25to29
        '
        Death_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_M25to29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_M25to29.Location = New System.Drawing.Point(1868, 446)
        Death_M25to29.Name = "Death_M25to29"
        Death_M25to29.ReadOnly = True
        Death_M25to29.Size = New System.Drawing.Size(60, 22)
        Death_M25to29.TabIndex = 265
        Death_M25to29.TabStop = False
        Death_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M20to24
        '
        Death_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_M20to24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_M20to24.Location = New System.Drawing.Point(1797, 446)
        Death_M20to24.Name = "Death_M20to24"
        Death_M20to24.ReadOnly = True
        Death_M20to24.Size = New System.Drawing.Size(60, 22)
        Death_M20to24.TabIndex = 264
        Death_M20to24.TabStop = False
        Death_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M15to19
        '
        Death_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_M15to19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_M15to19.Location = New System.Drawing.Point(1726, 446)
        Death_M15to19.Name = "Death_M15to19"
        Death_M15to19.ReadOnly = True
        Death_M15to19.Size = New System.Drawing.Size(60, 22)
        Death_M15to19.TabIndex = 263
        Death_M15to19.TabStop = False
        Death_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M10to14
        '
        Death_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_M10to14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_M10to14.Location = New System.Drawing.Point(1655, 446)
        Death_M10to14.Name = "Death_M10to14"
        Death_M10to14.ReadOnly = True
        Death_M10to14.Size = New System.Drawing.Size(60, 22)
        Death_M10to14.TabIndex = 262
        Death_M10to14.TabStop = False
        Death_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F25to29
        '
        Death_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_F25to29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_F25to29.Location = New System.Drawing.Point(945, 446)
        Death_F25to29.Name = "Death_F25to29"
        Death_F25to29.ReadOnly = True
        Death_F25to29.Size = New System.Drawing.Size(60, 22)
        Death_F25to29.TabIndex = 252
        Death_F25to29.TabStop = False
        Death_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F20to24
        '
        Death_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_F20to24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_F20to24.Location = New System.Drawing.Point(874, 446)
        Death_F20to24.Name = "Death_F20to24"
        Death_F20to24.ReadOnly = True
        Death_F20to24.Size = New System.Drawing.Size(60, 22)
        Death_F20to24.TabIndex = 251
        Death_F20to24.TabStop = False
        Death_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F15to19
        '
        Death_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_F15to19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_F15to19.Location = New System.Drawing.Point(803, 446)
        Death_F15to19.Name = "Death_F15to19"
        Death_F15to19.ReadOnly = True
        Death_F15to19.Size = New System.Drawing.Size(60, 22)
        Death_F15to19.TabIndex = 250
        Death_F15to19.TabStop = False
        Death_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F10to14
        '
        Death_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_F10to14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_F10to14.Location = New System.Drawing.Point(732, 446)
        Death_F10to14.Name = "Death_F10to14"
        Death_F10to14.ReadOnly = True
        Death_F10to14.Size = New System.Drawing.Size(60, 22)
        Death_F10to14.TabIndex = 249
        Death_F10to14.TabStop = False
        Death_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M25to29
        '
        NotHIVPos_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_M25to29.Location = New System.Drawing.Point(1868, 405)
        NotHIVPos_M25to29.Name = "NotHIVPos_M25to29"
        NotHIVPos_M25to29.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_M25to29.TabIndex = 238
        NotHIVPos_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M20to24
        '
        NotHIVPos_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_M20to24.Location = New System.Drawing.Point(1797, 405)
        NotHIVPos_M20to24.Name = "NotHIVPos_M20to24"
        NotHIVPos_M20to24.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_M20to24.TabIndex = 237
        NotHIVPos_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M15to19
        '
        NotHIVPos_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_M15to19.Location = New System.Drawing.Point(1726, 405)
        NotHIVPos_M15to19.Name = "NotHIVPos_M15to19"
        NotHIVPos_M15to19.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_M15to19.TabIndex = 236
        NotHIVPos_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M10to14
        '
        NotHIVPos_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_M10to14.Location = New System.Drawing.Point(1655, 405)
        NotHIVPos_M10to14.Name = "NotHIVPos_M10to14"
        NotHIVPos_M10to14.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_M10to14.TabIndex = 235
        NotHIVPos_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F25to29
        '
        NotHIVPos_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_F25to29.Location = New System.Drawing.Point(945, 405)
        NotHIVPos_F25to29.Name = "NotHIVPos_F25to29"
        NotHIVPos_F25to29.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_F25to29.TabIndex = 225
        NotHIVPos_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F20to24
        '
        NotHIVPos_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_F20to24.Location = New System.Drawing.Point(874, 405)
        NotHIVPos_F20to24.Name = "NotHIVPos_F20to24"
        NotHIVPos_F20to24.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_F20to24.TabIndex = 224
        NotHIVPos_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F15to19
        '
        NotHIVPos_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_F15to19.Location = New System.Drawing.Point(803, 405)
        NotHIVPos_F15to19.Name = "NotHIVPos_F15to19"
        NotHIVPos_F15to19.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_F15to19.TabIndex = 223
        NotHIVPos_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F10to14
        '
        NotHIVPos_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_F10to14.Location = New System.Drawing.Point(732, 405)
        NotHIVPos_F10to14.Name = "NotHIVPos_F10to14"
        NotHIVPos_F10to14.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_F10to14.TabIndex = 222
        NotHIVPos_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M25to29
        '
        OptOut_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_M25to29.Location = New System.Drawing.Point(1868, 364)
        OptOut_M25to29.Name = "OptOut_M25to29"
        OptOut_M25to29.Size = New System.Drawing.Size(60, 22)
        OptOut_M25to29.TabIndex = 211
        OptOut_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M20to24
        '
        OptOut_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_M20to24.Location = New System.Drawing.Point(1797, 364)
        OptOut_M20to24.Name = "OptOut_M20to24"
        OptOut_M20to24.Size = New System.Drawing.Size(60, 22)
        OptOut_M20to24.TabIndex = 210
        OptOut_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M15to19
        '
        OptOut_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_M15to19.Location = New System.Drawing.Point(1726, 364)
        OptOut_M15to19.Name = "OptOut_M15to19"
        OptOut_M15to19.Size = New System.Drawing.Size(60, 22)
        OptOut_M15to19.TabIndex = 209
        OptOut_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M10to14
        '
        OptOut_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_M10to14.Location = New System.Drawing.Point(1655, 364)
        OptOut_M10to14.Name = "OptOut_M10to14"
        OptOut_M10to14.Size = New System.Drawing.Size(60, 22)
        OptOut_M10to14.TabIndex = 208
        OptOut_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F25to29
        '
        OptOut_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F25to29.Location = New System.Drawing.Point(945, 364)
        OptOut_F25to29.Name = "OptOut_F25to29"
        OptOut_F25to29.Size = New System.Drawing.Size(60, 22)
        OptOut_F25to29.TabIndex = 198
        OptOut_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F20to24
        '
        OptOut_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F20to24.Location = New System.Drawing.Point(874, 364)
        OptOut_F20to24.Name = "OptOut_F20to24"
        OptOut_F20to24.Size = New System.Drawing.Size(60, 22)
        OptOut_F20to24.TabIndex = 197
        OptOut_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F15to19
        '
        OptOut_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F15to19.Location = New System.Drawing.Point(803, 364)
        OptOut_F15to19.Name = "OptOut_F15to19"
        OptOut_F15to19.Size = New System.Drawing.Size(60, 22)
        OptOut_F15to19.TabIndex = 196
        OptOut_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F10to14
        '
        OptOut_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_F10to14.Location = New System.Drawing.Point(732, 364)
        OptOut_F10to14.Name = "OptOut_F10to14"
        OptOut_F10to14.Size = New System.Drawing.Size(60, 22)
        OptOut_F10to14.TabIndex = 195
        OptOut_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M25to29
        '
        ReturnBack_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M25to29.Location = New System.Drawing.Point(1868, 323)
        ReturnBack_M25to29.Name = "ReturnBack_M25to29"
        ReturnBack_M25to29.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M25to29.TabIndex = 184
        ReturnBack_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M20to24
        '
        ReturnBack_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M20to24.Location = New System.Drawing.Point(1797, 323)
        ReturnBack_M20to24.Name = "ReturnBack_M20to24"
        ReturnBack_M20to24.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M20to24.TabIndex = 183
        ReturnBack_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M15to19
        '
        ReturnBack_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M15to19.Location = New System.Drawing.Point(1726, 323)
        ReturnBack_M15to19.Name = "ReturnBack_M15to19"
        ReturnBack_M15to19.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M15to19.TabIndex = 182

    End Sub

End Class
