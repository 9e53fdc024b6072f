Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Label215
        '
        Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label215.Location = New System.Drawing.Point(4, 355)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(364, 40)
        Label215.TabIndex = 293
        Label215.Text = "Opted Out"
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.BackColor = System.Drawing.SystemColors.ButtonFace
        Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Label216.Location = New System.Drawing.Point(1, 601)
        Label216.Margin = New System.Windows.Forms.Padding(0)
        Label216.Name = "Label216"
        TableLayoutPanel2.SetRowSpan(Label216, 2)
        Label216.Size = New System.Drawing.Size(370, 61)
        Label216.TabIndex = 294
        '
        'Label219
        '
        Label219.AutoSize = True
        Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Label219.ForeColor = System.Drawing.Color.Blue
        Label219.Location = New System.Drawing.Point(730, 27)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(64, 40)
        Label219.TabIndex = 6254
        Label219.Text = "10-14 years"
        Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Label220.AutoSize = True
        Label220.Dock = System.Windows.Forms.DockStyle.Fill
        Label220.ForeColor = System.Drawing.Color.Blue
        Label220.Location = New System.Drawing.Point(801, 27)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(64, 40)
        Label220.TabIndex = 6255
        Label220.Text = "15-19 years"
        Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Label221.AutoSize = True
        Label221.Dock = System.Windows.Forms.DockStyle.Fill
        Label221.ForeColor = System.Drawing.Color.Blue
        Label221.Location = New System.Drawing.Point(872, 27)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(64, 40)
        Label221.TabIndex = 6256
        Label221.Text = "20-24 years"
        Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.Dock = System.Windows.Forms.DockStyle.Fill
        Label222.ForeColor = System.Drawing.Color.Blue
        Label222.Location = New System.Drawing.Point(943, 27)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(64, 40)
        Label222.TabIndex = 6257
        Label222.Text = "25-29 years"
        Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Label223.AutoSize = True
        Label223.Dock = System.Windows.Forms.DockStyle.Fill
        Label223.ForeColor = System.Drawing.Color.Blue
        Label223.Location = New System.Drawing.Point(1653, 27)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(64, 40)
        Label223.TabIndex = 6258
        Label223.Text = "10-14 years"
        Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Label224.AutoSize = True
        Label224.Dock = System.Windows.Forms.DockStyle.Fill
        Label224.ForeColor = System.Drawing.Color.Blue
        Label224.Location = New System.Drawing.Point(1724, 27)
        Label224.Name = "Label224"
        Label224.Size = New System.Drawing.Size(64, 40)
        Label224.TabIndex = 6259
        Label224.Text = "15-19 years"
        Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Label225.AutoSize = True
        Label225.Dock = System.Windows.Forms.DockStyle.Fill
        Label225.ForeColor = System.Drawing.Color.Blue
        Label225.Location = New System.Drawing.Point(1795, 27)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(64, 40)
        Label225.TabIndex = 6260
        Label225.Text = "20-24 years"
        Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Dock = System.Windows.Forms.DockStyle.Fill
        Label226.ForeColor = System.Drawing.Color.Blue
        Label226.Location = New System.Drawing.Point(1866, 27)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(64, 40)
        Label226.TabIndex = 6261
        Label226.Text = "25-29 years"
        Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancerDeath_F10to14
        '
        CancerDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F10to14.Location = New System.Drawing.Point(732, 713)
        CancerDeath_F10to14.Name = "CancerDeath_F10to14"
        CancerDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F10to14.TabIndex = 7193
        CancerDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F15to19
        '
        CancerDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F15to19.Location = New System.Drawing.Point(803, 713)
        CancerDeath_F15to19.Name = "CancerDeath_F15to19"
        CancerDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F15to19.TabIndex = 7194
        CancerDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F20to24
        '
        CancerDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F20to24.Location = New System.Drawing.Point(874, 713)
        CancerDeath_F20to24.Name = "CancerDeath_F20to24"
        CancerDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F20to24.TabIndex = 7195
        CancerDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F25to29
        '
        CancerDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_F25to29.Location = New System.Drawing.Point(945, 713)
        CancerDeath_F25to29.Name = "CancerDeath_F25to29"
        CancerDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        CancerDeath_F25to29.TabIndex = 7196
        CancerDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M10to14
        '
        CancerDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M10to14.Location = New System.Drawing.Point(1655, 713)
        CancerDeath_M10to14.Name = "CancerDeath_M10to14"
        CancerDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M10to14.TabIndex = 7201
        CancerDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M15to19
        '
        CancerDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M15to19.Location = New System.Drawing.Point(1726, 713)
        CancerDeath_M15to19.Name = "CancerDeath_M15to19"
        CancerDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M15to19.TabIndex = 7202
        CancerDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M20to24
        '
        CancerDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M20to24.Location = New System.Drawing.Point(1797, 713)
        CancerDeath_M20to24.Name = "CancerDeath_M20to24"
        CancerDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M20to24.TabIndex = 7203
        CancerDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M25to29
        '
        CancerDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M25to29.Location = New System.Drawing.Point(1868, 713)
        CancerDeath_M25to29.Name = "CancerDeath_M25to29"
        CancerDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M25to29.TabIndex = 7204
        CancerDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M25to29
        '
        TBDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M25to29.Location = New System.Drawing.Point(1868, 672)
        TBDeath_M25to29.Name = "TBDeath_M25to29"
        TBDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        TBDeath_M25to29.TabIndex = 373
        TBDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M20to24
        '
        TBDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M20to24.Location = New System.Drawing.Point(1797, 672)
        TBDeath_M20to24.Name = "TBDeath_M20to24"
        TBDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        TBDeath_M20to24.TabIndex = 372
        TBDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M15to19
        '
        TBDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M15to19.Location = New System.Drawing.Point(1726, 672)
        TBDeath_M15to19.Name = "TBDeath_M15to19"
        TBDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        TBDeath_M15to19.TabIndex = 371
        TBDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M10to14
        '
        TBDeath_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M10to14.Location = New System.Drawing.Point(1655, 672)
        TBDeath_M10to14.Name = "TBDeath_M10to14"
        TBDeath_M10to14.Size = New System.Drawing.Size(60, 22)
        TBDeath_M10to14.TabIndex = 370
        TBDeath_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F25to29
        '
        TBDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_F25to29.Location = New System.Drawing.Point(945, 672)
        TBDeath_F25to29.Name = "TBDeath_F25to29"
        TBDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        TBDeath_F25to29.TabIndex = 360
        TBDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F20to24
        '
        TBDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_F20to24.Location = New System.Drawing.Point(874, 672)
        TBDeath_F20to24.Name = "TBDeath_F20to24"
        TBDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        TBDeath_F20to24.TabIndex = 359
        TBDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F15to19
        '
        TBDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_F15to19.Location = New System.Drawing.Point(803, 672)
        TBDeath_F15to19.Name = "TBDeath_F15to19"
        TBDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        TBDeath_F15to19.TabIndex = 358
        TBDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F10to14
        '
        TBDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_F10to14.Location = New System.Drawing.Point(732, 672)
        TBDeath_F10to14.Name = "TBDeath_F10to14"
        TBDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        TBDeath_F10to14.TabIndex = 357
        TBDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M50Plus
        '
        TBDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TBDeath_M50Plus.Location = New System.Drawing.Point(2254, 672)
        TBDeath_M50Plus.Name = "TBDeath_M50Plus"
        TBDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        TBDeath_M50Plus.TabIndex = 378
        TBDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M50Plus
        '
        CancerDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        CancerDeath_M50Plus.Location = New System.Drawing.Point(2254, 713)
        CancerDeath_M50Plus.Name = "CancerDeath_M50Plus"
        CancerDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        CancerDeath_M50Plus.TabIndex = 7205
        CancerDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M50Plus
        '
        OtherDiseasesDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_M50Plus.Location = New System.Drawing.Point(2254, 795)
        OtherDiseasesDeath_M50Plus.Name = "OtherDiseasesDeath_M50Plus"
        OtherDiseasesDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_M50Plus.TabIndex = 7223
        OtherDiseasesDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Label168.AutoSize = True
        Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.ForeColor = System.Drawing.Color.Blue
        Label168.Location = New System.Drawing.Point(2221, 622)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(126, 40)
        Label168.TabIndex = 132
        Label168.Text = "50+ years"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.Dock = System.Windows.Forms.DockStyle.Fill
        Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label202.ForeColor = System.Drawing.Color.Blue
        Label202.Location = New System.Drawing.Point(2221, 27)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(126, 40)
        Label202.TabIndex = 132
        Label202.Text = "50+ years"
        Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NetLoss_M50Plus
        '
        NetLoss_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NetLoss_M50Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NetLoss_M50Plus.Location = New System.Drawing.Point(2254, 77)
        NetLoss_M50Plus.Name = "NetLoss_M50Plus"
        NetLoss_M50Plus.ReadOnly = True
        NetLoss_M50Plus.Size = New System.Drawing.Size(60, 22)
        NetLoss_M50Plus.TabIndex = 27
        NetLoss_M50Plus.TabStop = False
        NetLoss_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M50Plus
        '
        ConfirmTO_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        ConfirmTO_M50Plus.Location = New System.Drawing.Point(2254, 118)
        ConfirmTO_M50Plus.Name = "ConfirmTO_M50Plus"
        ConfirmTO_M50Plus.Size = New System.Drawing.Size(60, 22)
        ConfirmTO_M50Plus.TabIndex = 54
        ConfirmTO_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M50Plus
        '
        SelfTO_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_M50Plus.BackColor = System.Drawing.Color.White
        SelfTO_M50Plus.Location = New System.Drawing.Point(2254, 200)
        SelfTO_M50Plus.Name = "SelfTO_M50Plus"
        SelfTO_M50Plus.Size = New System.Drawing.Size(60, 22)
        SelfTO_M50Plus.TabIndex = 108
        SelfTO_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M50Plus
        '
        PromiseToCome_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        PromiseToCome_M50Plus.Location = New System.Drawing.Point(2254, 241)
        PromiseToCome_M50Plus.Name = "PromiseToCome_M50Plus"
        PromiseToCome_M50Plus.Size = New System.Drawing.Size(60, 22)
        PromiseToCome_M50Plus.TabIndex = 135
        PromiseToCome_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_M50Plus
        '
        RegularAttend_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RegularAttend_M50Plus.Location = New System.Drawing.Point(2254, 282)
        RegularAttend_M50Plus.Name = "RegularAttend_M50Plus"
        RegularAttend_M50Plus.Size = New System.Drawing.Size(60, 22)
        RegularAttend_M50Plus.TabIndex = 162
        RegularAttend_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_M50Plus
        '
        ReturnBack_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        ReturnBack_M50Plus.Location = New System.Drawing.Point(2254, 323)
        ReturnBack_M50Plus.Name = "ReturnBack_M50Plus"
        ReturnBack_M50Plus.Size = New System.Drawing.Size(60, 22)
        ReturnBack_M50Plus.TabIndex = 189
        ReturnBack_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M50Plus
        '
        OptOut_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        OptOut_M50Plus.BackColor = System.Drawing.SystemColors.Window
        OptOut_M50Plus.Location = New System.Drawing.Point(2254, 364)
        OptOut_M50Plus.Name = "OptOut_M50Plus"
        OptOut_M50Plus.Size = New System.Drawing.Size(60, 22)
        OptOut_M50Plus.TabIndex = 216
        OptOut_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M50Plus
        '
        NotHIVPos_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NotHIVPos_M50Plus.Location = New System.Drawing.Point(2254, 405)
        NotHIVPos_M50Plus.Name = "NotHIVPos_M50Plus"
        NotHIVPos_M50Plus.Size = New System.Drawing.Size(60, 22)
        NotHIVPos_M50Plus.TabIndex = 243
        NotHIVPos_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M50Plus
        '
        Death_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Death_M50Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Death_M50Plus.Location = New System.Drawing.Point(2254, 446)
        Death_M50Plus.Name = "Death_M50Plus"
        Death_M50Plus.ReadOnly = True
        Death_M50Plus.Size = New System.Drawing.Size(60, 22)
        Death_M50Plus.TabIndex = 270
        Death_M50Plus.TabStop = False
        Death_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M50Plus
        '
        RegisteredAsNew_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_M50Plus.Location = New System.Drawing.Point(2254, 487)
        RegisteredAsNew_M50Plus.Name = "RegisteredAsNew_M50Plus"
        RegisteredAsNew_M50Plus.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_M50Plus.TabIndex = 297
        RegisteredAsNew_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M50Plus
        '
        NotTracked_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M50Plus.Location = New System.Drawing.Point(2254, 528)
        NotTracked_M50Plus.Name = "NotTracked_M50Plus"
        NotTracked_M50Plus.Size = New System.Drawing.Size(60, 22)
        NotTracked_M50Plus.TabIndex = 324
        NotTracked_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M15to19
        '
        UnknownCauseDeath_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M15to19.Location = New System.Drawing.Point(1726, 918)
        UnknownCauseDeath_M15to19.Name = "UnknownCauseDeath_M15to19"
        UnknownCauseDeath_M15to19.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M15to19.TabIndex = 7060
        UnknownCauseDeath_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M20to24
        '
        UnknownCauseDeath_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M20to24.Location = New System.Drawing.Point(1797, 918)
        UnknownCauseDeath_M20to24.Name = "UnknownCauseDeath_M20to24"
        UnknownCauseDeath_M20to24.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M20to24.TabIndex = 7061
        UnknownCauseDeath_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M25to29
        '
        UnknownCauseDeath_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M25to29.Location = New System.Drawing.Point(1868, 918)
        UnknownCauseDeath_M25to29.Name = "UnknownCauseDeath_M25to29"
        UnknownCauseDeath_M25to29.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M25to29.TabIndex = 7085
        UnknownCauseDeath_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M30to34
        '
        UnknownCauseDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M30to34.Location = New System.Drawing.Point(1939, 918)
        UnknownCauseDeath_M30to34.Name = "UnknownCauseDeath_M30to34"
        UnknownCauseDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M30to34.TabIndex = 7086
        UnknownCauseDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M35to39
        '
        UnknownCauseDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M35to39.BackColor = System.Drawing.SystemColors.Window
        UnknownCauseDeath_M35to39.Location = New System.Drawing.Point(2010, 918)
        UnknownCauseDeath_M35to39.Name = "UnknownCauseDeath_M35to39"
        UnknownCauseDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M35to39.TabIndex = 7224
        UnknownCauseDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M40to44
        '
        UnknownCauseDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M40to44.Location = New System.Drawing.Point(2081, 918)
        UnknownCauseDeath_M40to44.Name = "UnknownCauseDeath_M40to44"
        UnknownCauseDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M40to44.TabIndex = 7206
        UnknownCauseDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M45to49
        '
        UnknownCauseDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M45to49.BackColor = System.Drawing.SystemColors.Window
        UnknownCauseDeath_M45to49.Location = New System.Drawing.Point(2152, 918)
        UnknownCauseDeath_M45to49.Name = "UnknownCauseDeath_M45to49"
        UnknownCauseDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M45to49.TabIndex = 7207
        UnknownCauseDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_M50Plus
        '
        UnknownCauseDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_M50Plus.Location = New System.Drawing.Point(2254, 918)
        UnknownCauseDeath_M50Plus.Name = "UnknownCauseDeath_M50Plus"
        UnknownCauseDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_M50Plus.TabIndex = 7188
        UnknownCauseDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F50Plus
        '
        OtherInfectiousDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F50Plus.Location = New System.Drawing.Point(1300, 754)
        OtherInfectiousDeath_F50Plus.Name = "OtherInfectiousDeath_F50Plus"
        OtherInfectiousDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F50Plus.TabIndex = 7076
        OtherInfectiousDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_MTotal
        '
        OtherNaturalDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        OtherNaturalDeath_MTotal.Location = New System.Drawing.Point(1371, 836)
        OtherNaturalDeath_MTotal.Name = "OtherNaturalDeath_MTotal"
        OtherNaturalDeath_MTotal.ReadOnly = True
        OtherNaturalDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_MTotal.TabIndex = 6176
        OtherNaturalDeath_MTotal.TabStop = False
        OtherNaturalDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F50Plus
        '
        NonNaturalDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_F50Plus.Location = New System.Drawing.Point(1300, 877)
        NonNaturalDeath_F50Plus.Name = "NonNaturalDeath_F50Plus"
        NonNaturalDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_F50Plus.TabIndex = 7064
        NonNaturalDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_MTotal
        '
        NonNaturalDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NonNaturalDeath_MTotal.Location = New System.Drawing.Point(1371, 877)
        NonNaturalDeath_MTotal.Name = "NonNaturalDeath_MTotal"
        NonNaturalDeath_MTotal.ReadOnly = True
        NonNaturalDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_MTotal.TabIndex = 7040
        NonNaturalDeath_MTotal.TabStop = False
        NonNaturalDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M50Plus
        '
        OtherInfectiousDeath_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_M50Plus.Location = New System.Drawing.Point(2254, 754)
        OtherInfectiousDeath_M50Plus.Name = "OtherInfectiousDeath_M50Plus"
        OtherInfectiousDeath_M50Plus.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_M50Plus.TabIndex = 7077
        OtherInfectiousDeath_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_MTotal
        '
        UnknownCauseDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UnknownCauseDeath_MTotal.Location = New System.Drawing.Point(1371, 918)
        UnknownCauseDeath_MTotal.Name = "UnknownCauseDeath_MTotal"
        UnknownCauseDeath_MTotal.ReadOnly = True
        UnknownCauseDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_MTotal.TabIndex = 6181
        UnknownCauseDeath_MTotal.TabStop = False
        UnknownCauseDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F5to9
        '
        NonNaturalDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_F5to9.Location = New System.Drawing.Point(661, 877)
        NonNaturalDeath_F5to9.Name = "NonNaturalDeath_F5to9"
        NonNaturalDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_F5to9.TabIndex = 7080
        NonNaturalDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_Total
        '
        NonNaturalDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NonNaturalDeath_Total.Location = New System.Drawing.Point(377, 877)
        NonNaturalDeath_Total.Name = "NonNaturalDeath_Total"
        NonNaturalDeath_Total.ReadOnly = True
        NonNaturalDeath_Total.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_Total.TabIndex = 7039
        NonNaturalDeath_Total.TabStop = False
        NonNaturalDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F40to44
        '
        OtherDiseasesDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_F40to44.Location = New System.Drawing.Point(1158, 795)
        OtherDiseasesDeath_F40to44.Name = "OtherDiseasesDeath_F40to44"
        OtherDiseasesDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_F40to44.TabIndex = 7062
        OtherDiseasesDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_Total
        '
        UnknownCauseDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UnknownCauseDeath_Total.Location = New System.Drawing.Point(377, 918)
        UnknownCauseDeath_Total.Name = "UnknownCauseDeath_Total"
        UnknownCauseDeath_Total.ReadOnly = True
        UnknownCauseDeath_Total.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_Total.TabIndex = 7040
        UnknownCauseDeath_Total.TabStop = False
        UnknownCauseDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F35to39
        '
        OtherInfectiousDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F35to39.Location = New System.Drawing.Point(1087, 754)
        OtherInfectiousDeath_F35to39.Name = "OtherInfectiousDeath_F35to39"
        OtherInfectiousDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F35to39.TabIndex = 7044
        OtherInfectiousDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_Total
        '
        OtherNaturalDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        OtherNaturalDeath_Total.Location = New System.Drawing.Point(377, 836)
        OtherNaturalDeath_Total.Name = "OtherNaturalDeath_Total"
        OtherNaturalDeath_Total.ReadOnly = True
        OtherNaturalDeath_Total.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_Total.TabIndex = 7039
        OtherNaturalDeath_Total.TabStop = False
        OtherNaturalDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F25to29
        '
        OtherInfectiousDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F25to29.Location = New System.Drawing.Point(945, 754)
        OtherInfectiousDeath_F25to29.Name = "OtherInfectiousDeath_F25to29"
        OtherInfectiousDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F25to29.TabIndex = 7212
        OtherInfectiousDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F15to19
        '
        OtherDiseasesDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherDiseasesDeath_F15to19.Location = New System.Drawing.Point(803, 795)
        OtherDiseasesDeath_F15to19.Name = "OtherDiseasesDeath_F15to19"
        OtherDiseasesDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        OtherDiseasesDeath_F15to19.TabIndex = 7045
        OtherDiseasesDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_FTotal
        '
        OtherNaturalDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherNaturalDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        OtherNaturalDeath_FTotal.Location = New System.Drawing.Point(448, 836)
        OtherNaturalDeath_FTotal.Name = "OtherNaturalDeath_FTotal"
        OtherNaturalDeath_FTotal.ReadOnly = True
        OtherNaturalDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        OtherNaturalDeath_FTotal.TabIndex = 6378
        OtherNaturalDeath_FTotal.TabStop = False
        OtherNaturalDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F20to24
        '
        OtherInfectiousDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F20to24.Location = New System.Drawing.Point(874, 754)
        OtherInfectiousDeath_F20to24.Name = "OtherInfectiousDeath_F20to24"
        OtherInfectiousDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F20to24.TabIndex = 7065
        OtherInfectiousDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_FTotal
        '
        NonNaturalDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        NonNaturalDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NonNaturalDeath_FTotal.Location = New System.Drawing.Point(448, 877)
        NonNaturalDeath_FTotal.Name = "NonNaturalDeath_FTotal"
        NonNaturalDeath_FTotal.ReadOnly = True
        NonNaturalDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        NonNaturalDeath_FTotal.TabIndex = 6369
        NonNaturalDeath_FTotal.TabStop = False
        NonNaturalDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F15to19
        '
        OtherInfectiousDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        OtherInfectiousDeath_F15to19.Location = New System.Drawing.Point(803, 754)
        OtherInfectiousDeath_F15to19.Name = "OtherInfectiousDeath_F15to19"
        OtherInfectiousDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        OtherInfectiousDeath_F15to19.TabIndex = 7063
        OtherInfectiousDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnknownCauseDeath_FTotal
        '
        UnknownCauseDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        UnknownCauseDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UnknownCauseDeath_FTotal.Location = New System.Drawing.Point(448, 918)
        UnknownCauseDeath_FTotal.Name = "UnknownCauseDeath_FTotal"
        UnknownCauseDeath_FTotal.ReadOnly = True
        UnknownCauseDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        UnknownCauseDeath_FTotal.TabIndex = 6368
        UnknownCauseDeath_FTotal.TabStop = False
        UnknownCauseDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_FLT1
        '
        SelfTO_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_FLT1.Location = New System.Drawing.Point(519, 200)
        SelfTO_FLT1.Name = "SelfTO_FLT1"
        SelfTO_FLT1.Size = New System.Drawing.Size(60, 22)
        SelfTO_FLT1.TabIndex = 84
        SelfTO_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_Total
        '
        NotConfirmTO_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NotConfirmTO_Total.Location = New System.Drawing.Point(377, 159)
        NotConfirmTO_Total.Name = "NotConfirmTO_Total"
        NotConfirmTO_Total.ReadOnly = True
        NotConfirmTO_Total.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_Total.TabIndex = 55
        NotConfirmTO_Total.TabStop = False
        NotConfirmTO_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F40to44
        '
        NotConfirmTO_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_F40to44.Location = New System.Drawing.Point(1158, 159)
        NotConfirmTO_F40to44.Name = "NotConfirmTO_F40to44"
        NotConfirmTO_F40to44.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_F40to44.TabIndex = 66
        NotConfirmTO_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_MTotal
        '
        NotConfirmTO_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        NotConfirmTO_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NotConfirmTO_MTotal.Location = New System.Drawing.Point(1371, 159)
        NotConfirmTO_MTotal.Name = "NotConfirmTO_MTotal"
        NotConfirmTO_MTotal.ReadOnly = True
        NotConfirmTO_MTotal.Size = New System.Drawing.Size(60, 22)
        NotConfirmTO_MTotal.TabIndex = 69
        NotConfirmTO_MTotal.TabStop = False
        NotConfirmTO_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M30to34
        '
        NotTracked_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_M30to34.Location = New System.Drawing.Point(1939, 528)
        NotTracked_M30to34.Name = "NotTracked_M30to34"
        NotTracked_M30to34.Size = New System.Drawing.Size(60, 22)
        NotTracked_M30to34.TabIndex = 320
        NotTracked_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_MTotal
        '
        UnableToLocate_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        UnableToLocate_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UnableToLocate_MTotal.Location = New System.Drawing.Point(1371, 569)
        UnableToLocate_MTotal.Name = "UnableToLocate_MTotal"
        UnableToLocate_MTotal.ReadOnly = True
        UnableToLocate_MTotal.Size = New System.Drawing.Size(60, 22)
        UnableToLocate_MTotal.TabIndex = 339
        UnableToLocate_MTotal.TabStop = False
        UnableToLocate_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F1to4
        '
        SelfTO_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        SelfTO_F1to4.Location = New System.Drawing.Point(590, 200)
        SelfTO_F1to4.Name = "SelfTO_F1to4"
        SelfTO_F1to4.Size = New System.Drawing.Size(60, 22)
        SelfTO_F1to4.TabIndex = 85
        SelfTO_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_Total
        '
        UnableToLocate_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        UnableToLocate_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UnableToLocate_Total.Location = New System.Drawing.Point(377, 569)
        UnableToLocate_Total.Name = "UnableToLocate_Total"
        UnableToLocate_Total.ReadOnly = True
        UnableToLocate_Total.Size = New System.Drawing.Size(60, 22)
        UnableToLocate_Total.TabIndex = 325
        UnableToLocate_Total.TabStop = False
        UnableToLocate_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_FLT1
        '
        NotTracked_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        NotTracked_FLT1.Location = New System.Drawing.Point(519, 528)
        NotTracked_FLT1.Name = "NotTracked_FLT1"
        NotTracked_FLT1.Size = New System.Drawing.Size(60, 22)
        NotTracked_FLT1.TabIndex = 300
        NotTracked_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_FLT1
        '
        RegisteredAsNew_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        RegisteredAsNew_FLT1.Location = New System.Drawing.Point(519, 487)
        RegisteredAsNew_FLT1.Name = "RegisteredAsNew_FLT1"
        RegisteredAsNew_FLT1.Size = New System.Drawing.Size(60, 22)
        RegisteredAsNew_FLT1.TabIndex = 273
        RegisteredAsNew_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NewPE
        '
        NewPE.AutoScroll = True
        NewPE.Controls.Add(TableLayoutPanel1)
        NewPE.Location = New System.Drawing.Point(4, 25)
        NewPE.Margin = New System.Windows.Forms.Padding(4)
        NewPE.Name = "NewPE"
        NewPE.Padding = New System.Windows.Forms.Padding(4)
        NewPE.Size = New System.Drawing.Size(2313, 1030)
        NewPE.TabIndex = 0
        NewPE.Text = "New PE"
        NewPE.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        TableLayoutPanel1.ColumnCount = 28
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        TableLayoutPanel1.Controls.Add(Label22, 0, 3)
        TableLayoutPanel1.Controls.Add(Label23, 0, 5)
        TableLayoutPanel1.Controls.Add(Label24, 0, 7)
        TableLayoutPanel1.Controls.Add(Label25, 0, 9)
        TableLayoutPanel1.Controls.Add(Label26, 1, 3)
        TableLayoutPanel1.Controls.Add(Label27, 1, 8)
        TableLayoutPanel1.Controls.Add(Label28, 1, 4)
        TableLayoutPanel1.Controls.Add(Label29, 1, 5)
        TableLayoutPanel1.Controls.Add(Label30, 1, 6)
        TableLayoutPanel1.Controls.Add(Label31, 1, 7)
        TableLayoutPanel1.Controls.Add(Label32, 1, 9)
        TableLayoutPanel1.Controls.Add(Label33, 0, 11)
        TableLayoutPanel1.Controls.Add(Label34, 1, 10)
        TableLayoutPanel1.Controls.Add(Label35, 1, 11)
        TableLayoutPanel1.Controls.Add(Label36, 1, 12)
        TableLayoutPanel1.Controls.Add(Label37, 0, 13)
        TableLayoutPanel1.Controls.Add(vPE030, 6, 4)
        TableLayoutPanel1.Controls.Add(vPE031, 7, 4)
        TableLayoutPanel1.Controls.Add(vPE032, 8, 4)
        TableLayoutPanel1.Controls.Add(vPE033, 9, 4)
        TableLayoutPanel1.Controls.Add(vPE080, 6, 6)
        TableLayoutPanel1.Controls.Add(vPE081, 7, 6)
        TableLayoutPanel1.Controls.Add(vPE082, 8, 6)
        TableLayoutPanel1.Controls.Add(vPE083, 9, 6)
        TableLayoutPanel1.Controls.Add(vPE054, 5, 5)
        TableLayoutPanel1.Controls.Add(vPE055, 6, 5)
        TableLayoutPanel1.Controls.Add(vPE056, 7, 5)
        TableLayoutPanel1.Controls.Add(vPE057, 8, 5)
        TableLayoutPanel1.Controls.Add(vPE058, 9, 5)
        TableLayoutPanel1.Controls.Add(vPE026, 2, 4)
        TableLayoutPanel1.Controls.Add(vPE027, 3, 4)
        TableLayoutPanel1.Controls.Add(vPE028, 4, 4)
        TableLayoutPanel1.Controls.Add(vPE051, 2, 5)
        TableLayoutPanel1.Controls.Add(vPE052, 3, 5)
        TableLayoutPanel1.Controls.Add(vPE076, 2, 6)
        TableLayoutPanel1.Controls.Add(vPE077, 3, 6)
        TableLayoutPanel1.Controls.Add(vPE053, 4, 5)
        TableLayoutPanel1.Controls.Add(vPE029, 5, 4)
        TableLayoutPanel1.Controls.Add(vPE079, 5, 6)
        TableLayoutPanel1.Controls.Add(vPE078, 4, 6)
        TableLayoutPanel1.Controls.Add(vPE104, 5, 7)
        TableLayoutPanel1.Controls.Add(vPE105, 6, 7)
        TableLayoutPanel1.Controls.Add(vPE106, 7, 7)
        TableLayoutPanel1.Controls.Add(vPE107, 8, 7)
        TableLayoutPanel1.Controls.Add(vPE108, 9, 7)
        TableLayoutPanel1.Controls.Add(vPE133, 9, 8)
        TableLayoutPanel1.Controls.Add(vPE132, 8, 8)
        TableLayoutPanel1.Controls.Add(vPE131, 7, 8)
        TableLayoutPanel1.Controls.Add(vPE130, 6, 8)
        TableLayoutPanel1.Controls.Add(vPE034, 10, 4)
        TableLayoutPanel1.Controls.Add(vPE059, 10, 5)
        TableLayoutPanel1.Controls.Add(vPE084, 10, 6)
        TableLayoutPanel1.Controls.Add(vPE109, 10, 7)
        TableLayoutPanel1.Controls.Add(vPE129, 5, 8)
        TableLayoutPanel1.Controls.Add(vPE154, 5, 9)
        TableLayoutPanel1.Controls.Add(vPE179, 5, 10)
        TableLayoutPanel1.Controls.Add(vPE155, 6, 9)
        TableLayoutPanel1.Controls.Add(vPE180, 6, 10)
        TableLayoutPanel1.Controls.Add(vPE134, 10, 8)
        TableLayoutPanel1.Controls.Add(vPE159, 10, 9)
        TableLayoutPanel1.Controls.Add(vPE158, 9, 9)
        TableLayoutPanel1.Controls.Add(vPE184, 10, 10)
        TableLayoutPanel1.Controls.Add(vPE183, 9, 10)
        TableLayoutPanel1.Controls.Add(vPE156, 7, 9)
        TableLayoutPanel1.Controls.Add(vPE157, 8, 9)
        TableLayoutPanel1.Controls.Add(vPE181, 7, 10)
        TableLayoutPanel1.Controls.Add(vPE182, 8, 10)
        TableLayoutPanel1.Controls.Add(vPE013, 14, 3)
        TableLayoutPanel1.Controls.Add(vPE014, 15, 3)
        TableLayoutPanel1.Controls.Add(vPE015, 16, 3)
        TableLayoutPanel1.Controls.Add(vPE016, 17, 3)
        TableLayoutPanel1.Controls.Add(vPE204, 5, 11)
        TableLayoutPanel1.Controls.Add(vPE229, 5, 12)
        TableLayoutPanel1.Controls.Add(vPE254, 5, 13)
        TableLayoutPanel1.Controls.Add(vPE205, 6, 11)
        TableLayoutPanel1.Controls.Add(vPE230, 6, 12)
        TableLayoutPanel1.Controls.Add(vPE255, 6, 13)
        TableLayoutPanel1.Controls.Add(vPE256, 7, 13)
        TableLayoutPanel1.Controls.Add(vPE257, 8, 13)
        TableLayoutPanel1.Controls.Add(vPE258, 9, 13)
        TableLayoutPanel1.Controls.Add(vPE259, 10, 13)
        TableLayoutPanel1.Controls.Add(vPE017, 18, 3)
        TableLayoutPanel1.Controls.Add(vPE042, 18, 4)
        TableLayoutPanel1.Controls.Add(vPE067, 18, 5)
        TableLayoutPanel1.Controls.Add(vPE092, 18, 6)
        TableLayoutPanel1.Controls.Add(vPE117, 18, 7)
        TableLayoutPanel1.Controls.Add(vPE142, 18, 8)
        TableLayoutPanel1.Controls.Add(vPE167, 18, 9)
        TableLayoutPanel1.Controls.Add(vPE192, 18, 10)
        TableLayoutPanel1.Controls.Add(vPE217, 18, 11)
        TableLayoutPanel1.Controls.Add(vPE242, 18, 12)
        TableLayoutPanel1.Controls.Add(vPE267, 18, 13)
        TableLayoutPanel1.Controls.Add(vPE266, 17, 13)
        TableLayoutPanel1.Controls.Add(vPE265, 16, 13)
        TableLayoutPanel1.Controls.Add(vPE263, 14, 13)
        TableLayoutPanel1.Controls.Add(vPE262, 13, 13)
        TableLayoutPanel1.Controls.Add(vPE260, 11, 13)
        TableLayoutPanel1.Controls.Add(vPE206, 7, 11)
        TableLayoutPanel1.Controls.Add(vPE231, 7, 12)
        TableLayoutPanel1.Controls.Add(vPE232, 8, 12)
        TableLayoutPanel1.Controls.Add(vPE207, 8, 11)
        TableLayoutPanel1.Controls.Add(vPE208, 9, 11)
        TableLayoutPanel1.Controls.Add(vPE233, 9, 12)
        TableLayoutPanel1.Controls.Add(vPE101, 2, 7)
        TableLayoutPanel1.Controls.Add(vPE102, 3, 7)
        TableLayoutPanel1.Controls.Add(vPE209, 10, 11)
        TableLayoutPanel1.Controls.Add(vPE234, 10, 12)
        TableLayoutPanel1.Controls.Add(vPE126, 2, 8)
        TableLayoutPanel1.Controls.Add(vPE151, 2, 9)
        TableLayoutPanel1.Controls.Add(vPE176, 2, 10)
        TableLayoutPanel1.Controls.Add(vPE201, 2, 11)
        TableLayoutPanel1.Controls.Add(vPE226, 2, 12)
        TableLayoutPanel1.Controls.Add(vPE251, 2, 13)
        TableLayoutPanel1.Controls.Add(vPE252, 3, 13)
        TableLayoutPanel1.Controls.Add(vPE253, 4, 13)
        TableLayoutPanel1.Controls.Add(vPE227, 3, 12)
        TableLayoutPanel1.Controls.Add(vPE228, 4, 12)
        TableLayoutPanel1.Controls.Add(vPE202, 3, 11)
        TableLayoutPanel1.Controls.Add(vPE203, 4, 11)
        TableLayoutPanel1.Controls.Add(vPE177, 3, 10)
        TableLayoutPanel1.Controls.Add(vPE178, 4, 10)
        TableLayoutPanel1.Controls.Add(vPE152, 3, 9)
        TableLayoutPanel1.Controls.Add(vPE153, 4, 9)
        TableLayoutPanel1.Controls.Add(vPE127, 3, 8)
        TableLayoutPanel1.Controls.Add(vPE103, 4, 7)
        TableLayoutPanel1.Controls.Add(vPE128, 4, 8)
        TableLayoutPanel1.Controls.Add(vPE035, 11, 4)
        TableLayoutPanel1.Controls.Add(vPE037, 13, 4)
        TableLayoutPanel1.Controls.Add(vPE038, 14, 4)
        TableLayoutPanel1.Controls.Add(vPE039, 15, 4)
        TableLayoutPanel1.Controls.Add(vPE040, 16, 4)
        TableLayoutPanel1.Controls.Add(vPE041, 17, 4)
        TableLayoutPanel1.Controls.Add(vPE066, 17, 5)
        TableLayoutPanel1.Controls.Add(vPE091, 17, 6)
        TableLayoutPanel1.Controls.Add(vPE116, 17, 7)
        TableLayoutPanel1.Controls.Add(vPE141, 17, 8)
        TableLayoutPanel1.Controls.Add(vPE166, 17, 9)
        TableLayoutPanel1.Controls.Add(vPE191, 17, 10)
        TableLayoutPanel1.Controls.Add(vPE216, 17, 11)
        TableLayoutPanel1.Controls.Add(vPE241, 17, 12)
        TableLayoutPanel1.Controls.Add(vPE235, 11, 12)
        TableLayoutPanel1.Controls.Add(vPE237, 13, 12)
        TableLayoutPanel1.Controls.Add(vPE238, 14, 12)
        TableLayoutPanel1.Controls.Add(vPE239, 15, 12)
        TableLayoutPanel1.Controls.Add(vPE240, 16, 12)
        TableLayoutPanel1.Controls.Add(vPE063, 14, 5)
        TableLayoutPanel1.Controls.Add(vPE060, 11, 5)
        TableLayoutPanel1.Controls.Add(vPE062, 13, 5)
        TableLayoutPanel1.Controls.Add(vPE064, 15, 5)
        TableLayoutPanel1.Controls.Add(vPE065, 16, 5)
        TableLayoutPanel1.Controls.Add(vPE090, 16, 6)
        TableLayoutPanel1.Controls.Add(vPE089, 15, 6)
        TableLayoutPanel1.Controls.Add(vPE210, 11, 11)
        TableLayoutPanel1.Controls.Add(vPE212, 13, 11)
        TableLayoutPanel1.Controls.Add(vPE213, 14, 11)
        TableLayoutPanel1.Controls.Add(vPE214, 15, 11)
        TableLayoutPanel1.Controls.Add(vPE215, 16, 11)
        TableLayoutPanel1.Controls.Add(vPE185, 11, 10)
        TableLayoutPanel1.Controls.Add(vPE187, 13, 10)
        TableLayoutPanel1.Controls.Add(vPE188, 14, 10)
        TableLayoutPanel1.Controls.Add(vPE085, 11, 6)
        TableLayoutPanel1.Controls.Add(vPE087, 13, 6)
        TableLayoutPanel1.Controls.Add(vPE088, 14, 6)
        TableLayoutPanel1.Controls.Add(vPE115, 16, 7)
        TableLayoutPanel1.Controls.Add(vPE189, 15, 10)
        TableLayoutPanel1.Controls.Add(vPE190, 16, 10)
        TableLayoutPanel1.Controls.Add(vPE140, 16, 8)
        TableLayoutPanel1.Controls.Add(vPE165, 16, 9)
        TableLayoutPanel1.Controls.Add(vPE112, 13, 7)
        TableLayoutPanel1.Controls.Add(vPE137, 13, 8)
        TableLayoutPanel1.Controls.Add(vPE162, 13, 9)
        TableLayoutPanel1.Controls.Add(vPE110, 11, 7)
        TableLayoutPanel1.Controls.Add(vPE135, 11, 8)
        TableLayoutPanel1.Controls.Add(vPE160, 11, 9)
        TableLayoutPanel1.Controls.Add(vPE113, 14, 7)
        TableLayoutPanel1.Controls.Add(vPE114, 15, 7)
        TableLayoutPanel1.Controls.Add(vPE138, 14, 8)
        TableLayoutPanel1.Controls.Add(vPE163, 14, 9)
        TableLayoutPanel1.Controls.Add(vPE139, 15, 8)
        TableLayoutPanel1.Controls.Add(vPE164, 15, 9)
        TableLayoutPanel1.Controls.Add(vPE025, 26, 3)
        TableLayoutPanel1.Controls.Add(vPE050, 26, 4)
        TableLayoutPanel1.Controls.Add(vPE075, 26, 5)
        TableLayoutPanel1.Controls.Add(vPE100, 26, 6)
        TableLayoutPanel1.Controls.Add(vPE125, 26, 7)
        TableLayoutPanel1.Controls.Add(vPE150, 26, 8)
    End Sub
End Class
