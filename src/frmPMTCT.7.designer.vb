Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Label117.Location = New System.Drawing.Point(95, 1379)
        Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(825, 37)
        Label117.TabIndex = 494
        Label117.Text = "Pre eclampsia"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Label289.AutoSize = True
        Label289.BackColor = System.Drawing.Color.DarkGray
        Label289.Dock = System.Windows.Forms.DockStyle.Fill
        Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label289.Location = New System.Drawing.Point(2, 1691)
        Label289.Margin = New System.Windows.Forms.Padding(0)
        Label289.Name = "Label289"
        Label289.Size = New System.Drawing.Size(87, 37)
        Label289.TabIndex = 93
        Label289.Text = "7"
        Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Label288.AutoSize = True
        Label288.BackColor = System.Drawing.Color.DarkGray
        TableLayoutPanel1.SetColumnSpan(Label288, 4)
        Label288.Dock = System.Windows.Forms.DockStyle.Fill
        Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label288.Location = New System.Drawing.Point(91, 1691)
        Label288.Margin = New System.Windows.Forms.Padding(0)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(1178, 37)
        Label288.TabIndex = 94
        Label288.Text = "EmOC"
        Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Label287.AutoSize = True
        Label287.Dock = System.Windows.Forms.DockStyle.Fill
        Label287.Location = New System.Drawing.Point(6, 1730)
        Label287.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(79, 37)
        Label287.TabIndex = 95
        Label287.Text = "7a"
        Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Label286.AutoSize = True
        Label286.Dock = System.Windows.Forms.DockStyle.Fill
        Label286.Location = New System.Drawing.Point(95, 1730)
        Label286.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label286.Name = "Label286"
        Label286.Size = New System.Drawing.Size(825, 37)
        Label286.TabIndex = 96
        Label286.Text = "Amepewa Antibiotic"
        Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD7a_U20
        '
        LD7a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7a_U20.Location = New System.Drawing.Point(930, 1735)
        LD7a_U20.Margin = New System.Windows.Forms.Padding(4)
        LD7a_U20.Name = "LD7a_U20"
        LD7a_U20.Size = New System.Drawing.Size(104, 26)
        LD7a_U20.TabIndex = 1409
        LD7a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7a_G20
        '
        LD7a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7a_G20.Location = New System.Drawing.Point(1045, 1735)
        LD7a_G20.Margin = New System.Windows.Forms.Padding(4)
        LD7a_G20.Name = "LD7a_G20"
        LD7a_G20.Size = New System.Drawing.Size(104, 26)
        LD7a_G20.TabIndex = 1410
        LD7a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7a_Total
        '
        LD7a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7a_Total.Location = New System.Drawing.Point(1160, 1735)
        LD7a_Total.Margin = New System.Windows.Forms.Padding(4)
        LD7a_Total.Name = "LD7a_Total"
        LD7a_Total.ReadOnly = True
        LD7a_Total.Size = New System.Drawing.Size(104, 26)
        LD7a_Total.TabIndex = 1411
        LD7a_Total.TabStop = False
        LD7a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label285
        '
        Label285.AutoSize = True
        Label285.Dock = System.Windows.Forms.DockStyle.Fill
        Label285.Location = New System.Drawing.Point(6, 1769)
        Label285.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(79, 37)
        Label285.TabIndex = 97
        Label285.Text = "7b"
        Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Label284.AutoSize = True
        Label284.Dock = System.Windows.Forms.DockStyle.Fill
        Label284.Location = New System.Drawing.Point(95, 1769)
        Label284.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(825, 37)
        Label284.TabIndex = 98
        Label284.Text = "Amepewa Uterotonic"
        Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD7b_U20
        '
        LD7b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7b_U20.Location = New System.Drawing.Point(930, 1774)
        LD7b_U20.Margin = New System.Windows.Forms.Padding(4)
        LD7b_U20.Name = "LD7b_U20"
        LD7b_U20.Size = New System.Drawing.Size(104, 26)
        LD7b_U20.TabIndex = 1412
        LD7b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7b_G20
        '
        LD7b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7b_G20.Location = New System.Drawing.Point(1045, 1774)
        LD7b_G20.Margin = New System.Windows.Forms.Padding(4)
        LD7b_G20.Name = "LD7b_G20"
        LD7b_G20.Size = New System.Drawing.Size(104, 26)
        LD7b_G20.TabIndex = 1413
        LD7b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7b_Total
        '
        LD7b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7b_Total.Location = New System.Drawing.Point(1160, 1774)
        LD7b_Total.Margin = New System.Windows.Forms.Padding(4)
        LD7b_Total.Name = "LD7b_Total"
        LD7b_Total.ReadOnly = True
        LD7b_Total.Size = New System.Drawing.Size(104, 26)
        LD7b_Total.TabIndex = 1414
        LD7b_Total.TabStop = False
        LD7b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label283
        '
        Label283.AutoSize = True
        Label283.Dock = System.Windows.Forms.DockStyle.Fill
        Label283.Location = New System.Drawing.Point(6, 1808)
        Label283.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(79, 37)
        Label283.TabIndex = 99
        Label283.Text = "7c"
        Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Label282.AutoSize = True
        Label282.Dock = System.Windows.Forms.DockStyle.Fill
        Label282.Location = New System.Drawing.Point(95, 1808)
        Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(825, 37)
        Label282.TabIndex = 100
        Label282.Text = "Amepewa Magnesium Sulphate"
        Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD7c_U20
        '
        LD7c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7c_U20.Location = New System.Drawing.Point(930, 1813)
        LD7c_U20.Margin = New System.Windows.Forms.Padding(4)
        LD7c_U20.Name = "LD7c_U20"
        LD7c_U20.Size = New System.Drawing.Size(104, 26)
        LD7c_U20.TabIndex = 1415
        LD7c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7c_G20
        '
        LD7c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7c_G20.Location = New System.Drawing.Point(1045, 1813)
        LD7c_G20.Margin = New System.Windows.Forms.Padding(4)
        LD7c_G20.Name = "LD7c_G20"
        LD7c_G20.Size = New System.Drawing.Size(104, 26)
        LD7c_G20.TabIndex = 1416
        LD7c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7c_Total
        '
        LD7c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7c_Total.Location = New System.Drawing.Point(1160, 1813)
        LD7c_Total.Margin = New System.Windows.Forms.Padding(4)
        LD7c_Total.Name = "LD7c_Total"
        LD7c_Total.ReadOnly = True
        LD7c_Total.Size = New System.Drawing.Size(104, 26)
        LD7c_Total.TabIndex = 1417
        LD7c_Total.TabStop = False
        LD7c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label281
        '
        Label281.AutoSize = True
        Label281.Dock = System.Windows.Forms.DockStyle.Fill
        Label281.Location = New System.Drawing.Point(6, 1847)
        Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(79, 37)
        Label281.TabIndex = 101
        Label281.Text = "7d"
        Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Label280.AutoSize = True
        Label280.Dock = System.Windows.Forms.DockStyle.Fill
        Label280.Location = New System.Drawing.Point(95, 1847)
        Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(825, 37)
        Label280.TabIndex = 102
        Label280.Text = "Ameondolewa kondo la nyuma kwa mkono"
        Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD7d_U20
        '
        LD7d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7d_U20.Location = New System.Drawing.Point(930, 1852)
        LD7d_U20.Margin = New System.Windows.Forms.Padding(4)
        LD7d_U20.Name = "LD7d_U20"
        LD7d_U20.Size = New System.Drawing.Size(104, 26)
        LD7d_U20.TabIndex = 1418
        LD7d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7d_G20
        '
        LD7d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7d_G20.Location = New System.Drawing.Point(1045, 1852)
        LD7d_G20.Margin = New System.Windows.Forms.Padding(4)
        LD7d_G20.Name = "LD7d_G20"
        LD7d_G20.Size = New System.Drawing.Size(104, 26)
        LD7d_G20.TabIndex = 1419
        LD7d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD7d_Total
        '
        LD7d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD7d_Total.Location = New System.Drawing.Point(1160, 1852)
        LD7d_Total.Margin = New System.Windows.Forms.Padding(4)
        LD7d_Total.Name = "LD7d_Total"
        LD7d_Total.ReadOnly = True
        LD7d_Total.Size = New System.Drawing.Size(104, 26)
        LD7d_Total.TabIndex = 1420
        LD7d_Total.TabStop = False
        LD7d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Dock = System.Windows.Forms.DockStyle.Fill
        Label264.Location = New System.Drawing.Point(95, 2003)
        Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(825, 37)
        Label264.TabIndex = 118
        Label264.Text = "Jumla waliopimwa VVU wakati na baada ya kujifungua"
        Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Dock = System.Windows.Forms.DockStyle.Fill
        Label262.Location = New System.Drawing.Point(95, 2042)
        Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(825, 37)
        Label262.TabIndex = 120
        Label262.Text = "Waliogundulika  Positive wakati na baada ya kujifungua"
        Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD8d_U20
        '
        LD8d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8d_U20.Location = New System.Drawing.Point(930, 2047)
        LD8d_U20.Margin = New System.Windows.Forms.Padding(4)
        LD8d_U20.Name = "LD8d_U20"
        LD8d_U20.Size = New System.Drawing.Size(104, 26)
        LD8d_U20.TabIndex = 1430
        LD8d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8d_G20
        '
        LD8d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8d_G20.Location = New System.Drawing.Point(1045, 2047)
        LD8d_G20.Margin = New System.Windows.Forms.Padding(4)
        LD8d_G20.Name = "LD8d_G20"
        LD8d_G20.Size = New System.Drawing.Size(104, 26)
        LD8d_G20.TabIndex = 1431
        LD8d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8d_Total
        '
        LD8d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8d_Total.Location = New System.Drawing.Point(1160, 2047)
        LD8d_Total.Margin = New System.Windows.Forms.Padding(4)
        LD8d_Total.Name = "LD8d_Total"
        LD8d_Total.ReadOnly = True
        LD8d_Total.Size = New System.Drawing.Size(104, 26)
        LD8d_Total.TabIndex = 1432
        LD8d_Total.TabStop = False
        LD8d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8Total_U20
        '
        LD8Total_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8Total_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LD8Total_U20.Location = New System.Drawing.Point(930, 2086)
        LD8Total_U20.Margin = New System.Windows.Forms.Padding(4)
        LD8Total_U20.Name = "LD8Total_U20"
        LD8Total_U20.ReadOnly = True
        LD8Total_U20.Size = New System.Drawing.Size(104, 26)
        LD8Total_U20.TabIndex = 1433
        LD8Total_U20.TabStop = False
        LD8Total_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8Total_G20
        '
        LD8Total_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8Total_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LD8Total_G20.Location = New System.Drawing.Point(1045, 2086)
        LD8Total_G20.Margin = New System.Windows.Forms.Padding(4)
        LD8Total_G20.Name = "LD8Total_G20"
        LD8Total_G20.ReadOnly = True
        LD8Total_G20.Size = New System.Drawing.Size(104, 26)
        LD8Total_G20.TabIndex = 1434
        LD8Total_G20.TabStop = False
        LD8Total_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8Total_Total
        '
        LD8Total_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8Total_Total.Location = New System.Drawing.Point(1160, 2086)
        LD8Total_Total.Margin = New System.Windows.Forms.Padding(4)
        LD8Total_Total.Name = "LD8Total_Total"
        LD8Total_Total.ReadOnly = True
        LD8Total_Total.Size = New System.Drawing.Size(104, 26)
        LD8Total_Total.TabIndex = 1435
        LD8Total_Total.TabStop = False
        LD8Total_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Dock = System.Windows.Forms.DockStyle.Fill
        Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label256.Location = New System.Drawing.Point(95, 2081)
        Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(825, 37)
        Label256.TabIndex = 126
        Label256.Text = "Jumla Walio na VVU (8b+8d)"
        Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Dock = System.Windows.Forms.DockStyle.Fill
        Label259.Location = New System.Drawing.Point(6, 2237)
        Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(79, 37)
        Label259.TabIndex = 123
        Label259.Text = "8h"
        Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Dock = System.Windows.Forms.DockStyle.Fill
        Label261.Location = New System.Drawing.Point(6, 2198)
        Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(79, 37)
        Label261.TabIndex = 121
        Label261.Text = "8g"
        Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Dock = System.Windows.Forms.DockStyle.Fill
        Label263.Location = New System.Drawing.Point(6, 2159)
        Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(79, 37)
        Label263.TabIndex = 119
        Label263.Text = "8f"
        Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Dock = System.Windows.Forms.DockStyle.Fill
        Label265.Location = New System.Drawing.Point(6, 2120)
        Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(79, 37)
        Label265.TabIndex = 117
        Label265.Text = "8e"
        Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.Dock = System.Windows.Forms.DockStyle.Fill
        Label254.Location = New System.Drawing.Point(95, 2120)
        Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(825, 37)
        Label254.TabIndex = 128
        Label254.Text = "Waliochagua kunyonyesha maziwa ya mama pekee (EBF)"
        Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Label252.AutoSize = True
        Label252.Dock = System.Windows.Forms.DockStyle.Fill
        Label252.Location = New System.Drawing.Point(95, 2159)
        Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(825, 37)
        Label252.TabIndex = 130
        Label252.Text = "Waliochagua ulishaji wa maziwa mbadala (RF)"
        Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Label250.AutoSize = True
        Label250.Dock = System.Windows.Forms.DockStyle.Fill
        Label250.Location = New System.Drawing.Point(95, 2198)
        Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(825, 37)
        Label250.TabIndex = 132
        Label250.Text = "Waliopewa ARV Prophylaxis (tail) wakati wa kuruhusiwa"
        Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Label248.AutoSize = True
        Label248.Dock = System.Windows.Forms.DockStyle.Fill
        Label248.Location = New System.Drawing.Point(95, 2237)
        Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(825, 37)
        Label248.TabIndex = 134
        Label248.Text = "Waliopata rufaa kwenda kliniki ya huduma na matibabu ya wenye VVU (CTC)"
        Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD8f_U20
        '
        LD8f_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8f_U20.Location = New System.Drawing.Point(930, 2164)
        LD8f_U20.Margin = New System.Windows.Forms.Padding(4)
        LD8f_U20.Name = "LD8f_U20"
        LD8f_U20.Size = New System.Drawing.Size(104, 26)
        LD8f_U20.TabIndex = 1439
        LD8f_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8g_U20
        '
        LD8g_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8g_U20.Location = New System.Drawing.Point(930, 2203)
        LD8g_U20.Margin = New System.Windows.Forms.Padding(4)
        LD8g_U20.Name = "LD8g_U20"
        LD8g_U20.Size = New System.Drawing.Size(104, 26)
        LD8g_U20.TabIndex = 1442
        LD8g_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8h_U20
        '
        LD8h_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8h_U20.Location = New System.Drawing.Point(930, 2242)
        LD8h_U20.Margin = New System.Windows.Forms.Padding(4)
        LD8h_U20.Name = "LD8h_U20"
        LD8h_U20.Size = New System.Drawing.Size(104, 26)
        LD8h_U20.TabIndex = 1445
        LD8h_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8f_G20
        '
        LD8f_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8f_G20.Location = New System.Drawing.Point(1045, 2164)
        LD8f_G20.Margin = New System.Windows.Forms.Padding(4)
        LD8f_G20.Name = "LD8f_G20"
        LD8f_G20.Size = New System.Drawing.Size(104, 26)
        LD8f_G20.TabIndex = 1440
        LD8f_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8g_G20
        '
        LD8g_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8g_G20.Location = New System.Drawing.Point(1045, 2203)
        LD8g_G20.Margin = New System.Windows.Forms.Padding(4)
        LD8g_G20.Name = "LD8g_G20"
        LD8g_G20.Size = New System.Drawing.Size(104, 26)
        LD8g_G20.TabIndex = 1443
        LD8g_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8h_G20
        '
        LD8h_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8h_G20.Location = New System.Drawing.Point(1045, 2242)
        LD8h_G20.Margin = New System.Windows.Forms.Padding(4)
        LD8h_G20.Name = "LD8h_G20"
        LD8h_G20.Size = New System.Drawing.Size(104, 26)
        LD8h_G20.TabIndex = 1446
        LD8h_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8f_Total
        '
        LD8f_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8f_Total.Location = New System.Drawing.Point(1160, 2164)
        LD8f_Total.Margin = New System.Windows.Forms.Padding(4)
        LD8f_Total.Name = "LD8f_Total"
        LD8f_Total.ReadOnly = True
        LD8f_Total.Size = New System.Drawing.Size(104, 26)
        LD8f_Total.TabIndex = 1441
        LD8f_Total.TabStop = False
        LD8f_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8g_Total
        '
        LD8g_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8g_Total.Location = New System.Drawing.Point(1160, 2203)
        LD8g_Total.Margin = New System.Windows.Forms.Padding(4)
        LD8g_Total.Name = "LD8g_Total"
        LD8g_Total.ReadOnly = True
        LD8g_Total.Size = New System.Drawing.Size(104, 26)
        LD8g_Total.TabIndex = 1444
        LD8g_Total.TabStop = False
        LD8g_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8h_Total
        '
        LD8h_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD8h_Total.Location = New System.Drawing.Point(1160, 2242)
        LD8h_Total.Margin = New System.Windows.Forms.Padding(4)
        LD8h_Total.Name = "LD8h_Total"
        LD8h_Total.ReadOnly = True
        LD8h_Total.Size = New System.Drawing.Size(104, 26)
        LD8h_Total.TabIndex = 1447
        LD8h_Total.TabStop = False
        LD8h_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label245
        '
        Label245.AutoSize = True
        Label245.BackColor = System.Drawing.Color.DarkGray
        Label245.Dock = System.Windows.Forms.DockStyle.Fill
        Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label245.Location = New System.Drawing.Point(2, 2276)
        Label245.Margin = New System.Windows.Forms.Padding(0)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(87, 37)
        Label245.TabIndex = 137
        Label245.Text = "9"
        Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Label244.AutoSize = True
        Label244.BackColor = System.Drawing.Color.DarkGray
        TableLayoutPanel1.SetColumnSpan(Label244, 4)
        Label244.Dock = System.Windows.Forms.DockStyle.Fill
        Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label244.Location = New System.Drawing.Point(91, 2276)
        Label244.Margin = New System.Windows.Forms.Padding(0)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(1178, 37)
        Label244.TabIndex = 138
        Label244.Text = "Watoto Waliozaliwa mmoja "
        Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Label242.AutoSize = True
        Label242.Dock = System.Windows.Forms.DockStyle.Fill
        Label242.Location = New System.Drawing.Point(95, 2315)
        Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(825, 37)
        Label242.TabIndex = 140
        Label242.Text = "Jumla ya watoto waliozaliwa hai"
        Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Label243.AutoSize = True
        Label243.Dock = System.Windows.Forms.DockStyle.Fill
        Label243.Location = New System.Drawing.Point(6, 2315)
        Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(79, 37)
        Label243.TabIndex = 139
        Label243.Text = "9a"
        Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LD9a_U20
        '
        LD9a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9a_U20.Location = New System.Drawing.Point(930, 2320)
        LD9a_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9a_U20.Name = "LD9a_U20"
        LD9a_U20.Size = New System.Drawing.Size(104, 26)
        LD9a_U20.TabIndex = 1448
        LD9a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9a_G20
        '
        LD9a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9a_G20.Location = New System.Drawing.Point(1045, 2320)
        LD9a_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9a_G20.Name = "LD9a_G20"
        LD9a_G20.Size = New System.Drawing.Size(104, 26)
        LD9a_G20.TabIndex = 1449
        LD9a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9a_Total
        '
        LD9a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9a_Total.Location = New System.Drawing.Point(1160, 2320)
        LD9a_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9a_Total.Name = "LD9a_Total"
        LD9a_Total.ReadOnly = True
        LD9a_Total.Size = New System.Drawing.Size(104, 26)
        LD9a_Total.TabIndex = 1450
        LD9a_Total.TabStop = False
        LD9a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label241
        '
        Label241.AutoSize = True
        Label241.Dock = System.Windows.Forms.DockStyle.Fill
        Label241.Location = New System.Drawing.Point(6, 2354)
        Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(79, 37)
        Label241.TabIndex = 141
        Label241.Text = "9b"
        Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Label240.AutoSize = True
        Label240.Dock = System.Windows.Forms.DockStyle.Fill
        Label240.Location = New System.Drawing.Point(95, 2354)
        Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(825, 37)
        Label240.TabIndex = 142
        Label240.Text = "Waliozaliwa hai Uzito<2.5kg"
        Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD9b_U20
        '
        LD9b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9b_U20.Location = New System.Drawing.Point(930, 2359)
        LD9b_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9b_U20.Name = "LD9b_U20"
        LD9b_U20.Size = New System.Drawing.Size(104, 26)
        LD9b_U20.TabIndex = 1451
        LD9b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9b_G20
        '
        LD9b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9b_G20.Location = New System.Drawing.Point(1045, 2359)
        LD9b_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9b_G20.Name = "LD9b_G20"
        LD9b_G20.Size = New System.Drawing.Size(104, 26)
        LD9b_G20.TabIndex = 1452
        LD9b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9b_Total
        '
        LD9b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9b_Total.Location = New System.Drawing.Point(1160, 2359)
        LD9b_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9b_Total.Name = "LD9b_Total"
        LD9b_Total.ReadOnly = True
        LD9b_Total.Size = New System.Drawing.Size(104, 26)
        LD9b_Total.TabIndex = 1453
        LD9b_Total.TabStop = False
        LD9b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label239
        '
        Label239.AutoSize = True
        Label239.Dock = System.Windows.Forms.DockStyle.Fill
        Label239.Location = New System.Drawing.Point(6, 2393)
        Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(79, 37)
        Label239.TabIndex = 143
        Label239.Text = "9c"
        Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Label238.AutoSize = True
        Label238.Dock = System.Windows.Forms.DockStyle.Fill
        Label238.Location = New System.Drawing.Point(95, 2393)
        Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(825, 37)
        Label238.TabIndex = 144
        Label238.Text = "Waliozaliwa hai Uzito ≥2.5kg"
        Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Label237.AutoSize = True
        Label237.Dock = System.Windows.Forms.DockStyle.Fill
        Label237.Location = New System.Drawing.Point(6, 2432)
        Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(79, 37)
        Label237.TabIndex = 145
        Label237.Text = "9d"
        Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Label236.AutoSize = True
        Label236.Dock = System.Windows.Forms.DockStyle.Fill
        Label236.Location = New System.Drawing.Point(95, 2432)
        Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(825, 37)
        Label236.TabIndex = 146
        Label236.Text = "Waliozaliwa wafu Macerated (MSB) "
        Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD9c_U20
        '
        LD9c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9c_U20.Location = New System.Drawing.Point(930, 2398)
        LD9c_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9c_U20.Name = "LD9c_U20"
        LD9c_U20.Size = New System.Drawing.Size(104, 26)
        LD9c_U20.TabIndex = 1454
        LD9c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9c_G20
        '
        LD9c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9c_G20.Location = New System.Drawing.Point(1045, 2398)
        LD9c_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9c_G20.Name = "LD9c_G20"
        LD9c_G20.Size = New System.Drawing.Size(104, 26)
        LD9c_G20.TabIndex = 1455
        LD9c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9c_Total
        '
        LD9c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9c_Total.Location = New System.Drawing.Point(1160, 2398)
        LD9c_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9c_Total.Name = "LD9c_Total"
        LD9c_Total.ReadOnly = True
        LD9c_Total.Size = New System.Drawing.Size(104, 26)
        LD9c_Total.TabIndex = 1456
        LD9c_Total.TabStop = False
        LD9c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9d_U20
        '
        LD9d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9d_U20.Location = New System.Drawing.Point(930, 2437)
        LD9d_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9d_U20.Name = "LD9d_U20"
        LD9d_U20.Size = New System.Drawing.Size(104, 26)
        LD9d_U20.TabIndex = 1457
        LD9d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9d_G20
        '
        LD9d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9d_G20.Location = New System.Drawing.Point(1045, 2437)
        LD9d_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9d_G20.Name = "LD9d_G20"
        LD9d_G20.Size = New System.Drawing.Size(104, 26)
        LD9d_G20.TabIndex = 1458
        LD9d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9d_Total
        '
        LD9d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9d_Total.Location = New System.Drawing.Point(1160, 2437)
        LD9d_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9d_Total.Name = "LD9d_Total"
        LD9d_Total.ReadOnly = True
        LD9d_Total.Size = New System.Drawing.Size(104, 26)
        LD9d_Total.TabIndex = 1459
        LD9d_Total.TabStop = False
        LD9d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label235
        '
        Label235.AutoSize = True
        Label235.Dock = System.Windows.Forms.DockStyle.Fill
        Label235.Location = New System.Drawing.Point(6, 2471)
        Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(79, 37)
        Label235.TabIndex = 147
        Label235.Text = "9e"
        Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Label234.AutoSize = True
        Label234.Dock = System.Windows.Forms.DockStyle.Fill
        Label234.Location = New System.Drawing.Point(95, 2471)
        Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(825, 37)
        Label234.TabIndex = 148
        Label234.Text = "Waliozaliwa wafu Fresh (FSB)"
        Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD9e_U20
        '
        LD9e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9e_U20.Location = New System.Drawing.Point(930, 2476)
        LD9e_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9e_U20.Name = "LD9e_U20"
        LD9e_U20.Size = New System.Drawing.Size(104, 26)
        LD9e_U20.TabIndex = 1460
        LD9e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9e_G20
        '
        LD9e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9e_G20.Location = New System.Drawing.Point(1045, 2476)
        LD9e_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9e_G20.Name = "LD9e_G20"
        LD9e_G20.Size = New System.Drawing.Size(104, 26)
        LD9e_G20.TabIndex = 1461
        LD9e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9e_Total
        '
        LD9e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9e_Total.Location = New System.Drawing.Point(1160, 2476)
        LD9e_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9e_Total.Name = "LD9e_Total"
        LD9e_Total.ReadOnly = True
        LD9e_Total.Size = New System.Drawing.Size(104, 26)
        LD9e_Total.TabIndex = 1462
        LD9e_Total.TabStop = False
        LD9e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label233
        '
        Label233.AutoSize = True
        Label233.Dock = System.Windows.Forms.DockStyle.Fill
        Label233.Location = New System.Drawing.Point(6, 2510)
        Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(79, 37)
        Label233.TabIndex = 149
        Label233.Text = "9f"
        Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Label232.AutoSize = True
        Label232.Dock = System.Windows.Forms.DockStyle.Fill
        Label232.Location = New System.Drawing.Point(95, 2510)
        Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(825, 37)
        Label232.TabIndex = 150
        Label232.Text = "Waliozaliwa na mama wenye VVU"
        Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Label231.AutoSize = True
        Label231.Dock = System.Windows.Forms.DockStyle.Fill
        Label231.Location = New System.Drawing.Point(6, 2549)
        Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(79, 37)
        Label231.TabIndex = 151
        Label231.Text = "9g"
        Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Label230.AutoSize = True
        Label230.Dock = System.Windows.Forms.DockStyle.Fill
        Label230.Location = New System.Drawing.Point(95, 2549)
        Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(825, 37)
        Label230.TabIndex = 152
        Label230.Text = "Waliopewa dawa  za ARV"
        Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Label225.AutoSize = True
        Label225.Dock = System.Windows.Forms.DockStyle.Fill
        Label225.Location = New System.Drawing.Point(95, 2588)
        Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(825, 37)
        Label225.TabIndex = 154
        Label225.Text = "Jumla ya watoto waliozaliwa (hai na wafu) (9a+9d+9e)"
        Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD9f_U20
        '
        LD9f_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9f_U20.Location = New System.Drawing.Point(930, 2515)
        LD9f_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9f_U20.Name = "LD9f_U20"
        LD9f_U20.Size = New System.Drawing.Size(104, 26)
        LD9f_U20.TabIndex = 1463
        LD9f_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9f_G20
        '
        LD9f_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9f_G20.Location = New System.Drawing.Point(1045, 2515)
        LD9f_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9f_G20.Name = "LD9f_G20"
        LD9f_G20.Size = New System.Drawing.Size(104, 26)
        LD9f_G20.TabIndex = 1464
        LD9f_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9f_Total
        '
        LD9f_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9f_Total.Location = New System.Drawing.Point(1160, 2515)
        LD9f_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9f_Total.Name = "LD9f_Total"
        LD9f_Total.ReadOnly = True
        LD9f_Total.Size = New System.Drawing.Size(104, 26)
        LD9f_Total.TabIndex = 1465
        LD9f_Total.TabStop = False
        LD9f_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9g_U20
        '
        LD9g_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9g_U20.Location = New System.Drawing.Point(930, 2554)
        LD9g_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9g_U20.Name = "LD9g_U20"
        LD9g_U20.Size = New System.Drawing.Size(104, 26)
        LD9g_U20.TabIndex = 1466
        LD9g_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9g_G20
        '
        LD9g_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9g_G20.Location = New System.Drawing.Point(1045, 2554)
        LD9g_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9g_G20.Name = "LD9g_G20"
        LD9g_G20.Size = New System.Drawing.Size(104, 26)
        LD9g_G20.TabIndex = 1467
        LD9g_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9g_Total
        '
        LD9g_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9g_Total.Location = New System.Drawing.Point(1160, 2554)
        LD9g_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9g_Total.Name = "LD9g_Total"
        LD9g_Total.ReadOnly = True
        LD9g_Total.Size = New System.Drawing.Size(104, 26)
        LD9g_Total.TabIndex = 1468
        LD9g_Total.TabStop = False
        LD9g_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9Total_U20
        '
        LD9Total_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9Total_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LD9Total_U20.Location = New System.Drawing.Point(930, 2593)
        LD9Total_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9Total_U20.Name = "LD9Total_U20"
        LD9Total_U20.ReadOnly = True
        LD9Total_U20.Size = New System.Drawing.Size(104, 26)
        LD9Total_U20.TabIndex = 1469
        LD9Total_U20.TabStop = False
        LD9Total_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9Total_G20
        '
        LD9Total_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9Total_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LD9Total_G20.Location = New System.Drawing.Point(1045, 2593)
        LD9Total_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9Total_G20.Name = "LD9Total_G20"
        LD9Total_G20.ReadOnly = True
        LD9Total_G20.Size = New System.Drawing.Size(104, 26)
        LD9Total_G20.TabIndex = 1470
        LD9Total_G20.TabStop = False
        LD9Total_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9Total_Total
        '
        LD9Total_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9Total_Total.Location = New System.Drawing.Point(1160, 2593)
        LD9Total_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9Total_Total.Name = "LD9Total_Total"
        LD9Total_Total.ReadOnly = True
        LD9Total_Total.Size = New System.Drawing.Size(104, 26)
        LD9Total_Total.TabIndex = 1471
        LD9Total_Total.TabStop = False
        LD9Total_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Dock = System.Windows.Forms.DockStyle.Fill
        Label226.Location = New System.Drawing.Point(6, 2627)
        Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(79, 37)
        Label226.TabIndex = 153
        Label226.Text = "9h"
        Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Label223.AutoSize = True
        Label223.Dock = System.Windows.Forms.DockStyle.Fill
        Label223.Location = New System.Drawing.Point(95, 2627)
        Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(825, 37)
        Label223.TabIndex = 156
        Label223.Text = "Watoto wenye APGAR Score chini ya 7 katika dakika 5"
        Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD9h_U20
        '
        LD9h_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9h_U20.Location = New System.Drawing.Point(930, 2632)
        LD9h_U20.Margin = New System.Windows.Forms.Padding(4)
        LD9h_U20.Name = "LD9h_U20"
        LD9h_U20.Size = New System.Drawing.Size(104, 26)
        LD9h_U20.TabIndex = 1472
        LD9h_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9h_G20
        '
        LD9h_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9h_G20.Location = New System.Drawing.Point(1045, 2632)
        LD9h_G20.Margin = New System.Windows.Forms.Padding(4)
        LD9h_G20.Name = "LD9h_G20"
        LD9h_G20.Size = New System.Drawing.Size(104, 26)
        LD9h_G20.TabIndex = 1473
        LD9h_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD9h_Total
        '
        LD9h_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD9h_Total.Location = New System.Drawing.Point(1160, 2632)
        LD9h_Total.Margin = New System.Windows.Forms.Padding(4)
        LD9h_Total.Name = "LD9h_Total"
        LD9h_Total.ReadOnly = True
        LD9h_Total.Size = New System.Drawing.Size(104, 26)
        LD9h_Total.TabIndex = 1474
        LD9h_Total.TabStop = False
        LD9h_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.BackColor = System.Drawing.Color.DarkGray
        Label222.Dock = System.Windows.Forms.DockStyle.Fill
        Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label222.Location = New System.Drawing.Point(2, 2666)
        Label222.Margin = New System.Windows.Forms.Padding(0)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(87, 37)
        Label222.TabIndex = 157
        Label222.Text = "10"
        Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Label221.AutoSize = True
        Label221.BackColor = System.Drawing.Color.DarkGray
        TableLayoutPanel1.SetColumnSpan(Label221, 4)
        Label221.Dock = System.Windows.Forms.DockStyle.Fill
        Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label221.Location = New System.Drawing.Point(91, 2666)
        Label221.Margin = New System.Windows.Forms.Padding(0)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(1178, 37)
        Label221.TabIndex = 158
        Label221.Text = "Watoto Waliozaliwa mapacha"
        Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Label219.AutoSize = True
        Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Label219.Location = New System.Drawing.Point(95, 2705)
        Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(825, 37)
        Label219.TabIndex = 160
        Label219.Text = "Jumla ya watoto waliozaliwa hai"
        Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Label220.AutoSize = True
        Label220.Dock = System.Windows.Forms.DockStyle.Fill
        Label220.Location = New System.Drawing.Point(6, 2705)
        Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(79, 37)
        Label220.TabIndex = 159
        Label220.Text = "10a"
        Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Label218.Location = New System.Drawing.Point(6, 2744)
        Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(79, 37)
        Label218.TabIndex = 161
        Label218.Text = "10b"
        Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Label217.AutoSize = True
        Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Label217.Location = New System.Drawing.Point(95, 2744)
        Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label217.Name = "Label217"
        Label217.Size = New System.Drawing.Size(825, 37)
        Label217.TabIndex = 162
        Label217.Text = "Waliozaliwa hai Uzito<2.5kg"
        Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Label215.AutoSize = True
        Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Label215.Location = New System.Drawing.Point(95, 2783)
        Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(825, 37)
        Label215.TabIndex = 164
        Label215.Text = "Waliozaliwa hai Uzito ≥2.5kg"
        Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Label216.Location = New System.Drawing.Point(6, 2783)
        Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(79, 37)
        Label216.TabIndex = 163
        Label216.Text = "10c"
        Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LD10a_U20
        '
        LD10a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10a_U20.Location = New System.Drawing.Point(930, 2710)
        LD10a_U20.Margin = New System.Windows.Forms.Padding(4)
        LD10a_U20.Name = "LD10a_U20"
        LD10a_U20.Size = New System.Drawing.Size(104, 26)
        LD10a_U20.TabIndex = 1475
        LD10a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10b_U20
        '
        LD10b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10b_U20.Location = New System.Drawing.Point(930, 2749)
        LD10b_U20.Margin = New System.Windows.Forms.Padding(4)
        LD10b_U20.Name = "LD10b_U20"
        LD10b_U20.Size = New System.Drawing.Size(104, 26)
        LD10b_U20.TabIndex = 1478
        LD10b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10c_U20
        '
        LD10c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10c_U20.Location = New System.Drawing.Point(930, 2788)
        LD10c_U20.Margin = New System.Windows.Forms.Padding(4)
        LD10c_U20.Name = "LD10c_U20"
        LD10c_U20.Size = New System.Drawing.Size(104, 26)
        LD10c_U20.TabIndex = 1481
        LD10c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10a_G20
        '
        LD10a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10a_G20.Location = New System.Drawing.Point(1045, 2710)
        LD10a_G20.Margin = New System.Windows.Forms.Padding(4)
        LD10a_G20.Name = "LD10a_G20"
        LD10a_G20.Size = New System.Drawing.Size(104, 26)
        LD10a_G20.TabIndex = 1476
        LD10a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10b_G20
        '
        LD10b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10b_G20.Location = New System.Drawing.Point(1045, 2749)
        LD10b_G20.Margin = New System.Windows.Forms.Padding(4)
        LD10b_G20.Name = "LD10b_G20"
        LD10b_G20.Size = New System.Drawing.Size(104, 26)
        LD10b_G20.TabIndex = 1479
        LD10b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10c_G20
        '
        LD10c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10c_G20.Location = New System.Drawing.Point(1045, 2788)
        LD10c_G20.Margin = New System.Windows.Forms.Padding(4)
        LD10c_G20.Name = "LD10c_G20"
        LD10c_G20.Size = New System.Drawing.Size(104, 26)
        LD10c_G20.TabIndex = 1482
        LD10c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10a_Total
        '
        LD10a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10a_Total.Location = New System.Drawing.Point(1160, 2710)
        LD10a_Total.Margin = New System.Windows.Forms.Padding(4)
        LD10a_Total.Name = "LD10a_Total"
        LD10a_Total.ReadOnly = True
        LD10a_Total.Size = New System.Drawing.Size(104, 26)
        LD10a_Total.TabIndex = 1477
        LD10a_Total.TabStop = False
        LD10a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10b_Total
        '
        LD10b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10b_Total.Location = New System.Drawing.Point(1160, 2749)
        LD10b_Total.Margin = New System.Windows.Forms.Padding(4)
        LD10b_Total.Name = "LD10b_Total"
        LD10b_Total.ReadOnly = True
        LD10b_Total.Size = New System.Drawing.Size(104, 26)
        LD10b_Total.TabIndex = 1480
        LD10b_Total.TabStop = False
        LD10b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD10c_Total
        '
        LD10c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        LD10c_Total.Location = New System.Drawing.Point(1160, 2788)
        LD10c_Total.Margin = New System.Windows.Forms.Padding(4)
        LD10c_Total.Name = "LD10c_Total"
        LD10c_Total.ReadOnly = True
        LD10c_Total.Size = New System.Drawing.Size(104, 26)
        LD10c_Total.TabIndex = 1483
        LD10c_Total.TabStop = False
        LD10c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Dock = System.Windows.Forms.DockStyle.Fill
        Label214.Location = New System.Drawing.Point(6, 2822)
        Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(79, 37)
        Label214.TabIndex = 165
        Label214.Text = "10d"
        Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Label213.Location = New System.Drawing.Point(95, 2822)
        Label213.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(825, 37)
        Label213.TabIndex = 166
        Label213.Text = "Waliozaliwa wafu Macerated (MSB)"
        Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Label212.AutoSize = True
        Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Label212.Location = New System.Drawing.Point(6, 2861)
        Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(79, 37)
        Label212.TabIndex = 167
        Label212.Text = "10e"
        Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Label58.Location = New System.Drawing.Point(95, 2861)
        Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(825, 37)
        Label58.TabIndex = 168
        Label58.Text = "Waliozaliwa wafu Fresh (FSB)"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Label55.Location = New System.Drawing.Point(95, 2900)
        Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(825, 37)
        Label55.TabIndex = 170
        Label55.Text = "Waliozaliwa na mama wenye VVU"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Label57.Location = New System.Drawing.Point(6, 2900)
        Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(79, 37)
        Label57.TabIndex = 169
        Label57.Text = "10f"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Label53.Location = New System.Drawing.Point(95, 2939)
        Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(825, 37)
        Label53.TabIndex = 172
        Label53.Text = "Waliopewa dawa  za ARV"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Label54.Location = New System.Drawing.Point(6, 2939)
        Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(79, 37)
        Label54.TabIndex = 171
        Label54.Text = "10g"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Label51.Location = New System.Drawing.Point(95, 2978)
    End Sub

End Class
