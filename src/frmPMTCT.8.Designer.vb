Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Label51
        '
        Label51.Margin = New Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.Size = New Size(825, 37)
        Label51.TabIndex = 174
        Label51.Text = "Jumla ya watoto waliozaliwa (hai na wafu) (10a+10f+10g)"
        Label51.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Dock = DockStyle.Fill
        Label49.Location = New Point(95, 3017)
        Label49.Margin = New Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New Size(825, 37)
        Label49.TabIndex = 176
        Label49.Text = "Watoto wenye APGAR Score chini ya 7 katika dakika 5"
        Label49.TextAlign = ContentAlignment.MiddleLeft
        '
        'LD10d_U20
        '
        LD10d_U20.Anchor = AnchorStyles.None
        LD10d_U20.Location = New Point(930, 2827)
        LD10d_U20.Margin = New Padding(4)
        LD10d_U20.Name = "LD10d_U20"
        LD10d_U20.Size = New Size(104, 26)
        LD10d_U20.TabIndex = 1484
        LD10d_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10e_U20
        '
        LD10e_U20.Anchor = AnchorStyles.None
        LD10e_U20.Location = New Point(930, 2866)
        LD10e_U20.Margin = New Padding(4)
        LD10e_U20.Name = "LD10e_U20"
        LD10e_U20.Size = New Size(104, 26)
        LD10e_U20.TabIndex = 1487
        LD10e_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10f_U20
        '
        LD10f_U20.Anchor = AnchorStyles.None
        LD10f_U20.Location = New Point(930, 2905)
        LD10f_U20.Margin = New Padding(4)
        LD10f_U20.Name = "LD10f_U20"
        LD10f_U20.Size = New Size(104, 26)
        LD10f_U20.TabIndex = 1490
        LD10f_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10g_U20
        '
        LD10g_U20.Anchor = AnchorStyles.None
        LD10g_U20.Location = New Point(930, 2944)
        LD10g_U20.Margin = New Padding(4)
        LD10g_U20.Name = "LD10g_U20"
        LD10g_U20.Size = New Size(104, 26)
        LD10g_U20.TabIndex = 1493
        LD10g_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10Total_U20
        '
        LD10Total_U20.Anchor = AnchorStyles.None
        LD10Total_U20.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        LD10Total_U20.Location = New Point(930, 2983)
        LD10Total_U20.Margin = New Padding(4)
        LD10Total_U20.Name = "LD10Total_U20"
        LD10Total_U20.ReadOnly = True
        LD10Total_U20.Size = New Size(104, 26)
        LD10Total_U20.TabIndex = 1496
        LD10Total_U20.TabStop = False
        LD10Total_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10h_U20
        '
        LD10h_U20.Anchor = AnchorStyles.None
        LD10h_U20.Location = New Point(930, 3022)
        LD10h_U20.Margin = New Padding(4)
        LD10h_U20.Name = "LD10h_U20"
        LD10h_U20.Size = New Size(104, 26)
        LD10h_U20.TabIndex = 1499
        LD10h_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD10d_G20
        '
        LD10d_G20.Anchor = AnchorStyles.None
        LD10d_G20.Location = New Point(1045, 2827)
        LD10d_G20.Margin = New Padding(4)
        LD10d_G20.Name = "LD10d_G20"
        LD10d_G20.Size = New Size(104, 26)
        LD10d_G20.TabIndex = 1485
        LD10d_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10e_G20
        '
        LD10e_G20.Anchor = AnchorStyles.None
        LD10e_G20.Location = New Point(1045, 2866)
        LD10e_G20.Margin = New Padding(4)
        LD10e_G20.Name = "LD10e_G20"
        LD10e_G20.Size = New Size(104, 26)
        LD10e_G20.TabIndex = 1488
        LD10e_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10f_G20
        '
        LD10f_G20.Anchor = AnchorStyles.None
        LD10f_G20.Location = New Point(1045, 2905)
        LD10f_G20.Margin = New Padding(4)
        LD10f_G20.Name = "LD10f_G20"
        LD10f_G20.Size = New Size(104, 26)
        LD10f_G20.TabIndex = 1491
        LD10f_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10g_G20
        '
        LD10g_G20.Anchor = AnchorStyles.None
        LD10g_G20.Location = New Point(1045, 2944)
        LD10g_G20.Margin = New Padding(4)
        LD10g_G20.Name = "LD10g_G20"
        LD10g_G20.Size = New Size(104, 26)
        LD10g_G20.TabIndex = 1494
        LD10g_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10Total_G20
        '
        LD10Total_G20.Anchor = AnchorStyles.None
        LD10Total_G20.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        LD10Total_G20.Location = New Point(1045, 2983)
        LD10Total_G20.Margin = New Padding(4)
        LD10Total_G20.Name = "LD10Total_G20"
        LD10Total_G20.ReadOnly = True
        LD10Total_G20.Size = New Size(104, 26)
        LD10Total_G20.TabIndex = 1497
        LD10Total_G20.TabStop = False
        LD10Total_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10h_G20
        '
        LD10h_G20.Anchor = AnchorStyles.None
        LD10h_G20.Location = New Point(1045, 3022)
        LD10h_G20.Margin = New Padding(4)
        LD10h_G20.Name = "LD10h_G20"
        LD10h_G20.Size = New Size(104, 26)
        LD10h_G20.TabIndex = 1500
        LD10h_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD10d_Total
        '
        LD10d_Total.Anchor = AnchorStyles.None
        LD10d_Total.Location = New Point(1160, 2827)
        LD10d_Total.Margin = New Padding(4)
        LD10d_Total.Name = "LD10d_Total"
        LD10d_Total.ReadOnly = True
        LD10d_Total.Size = New Size(104, 26)
        LD10d_Total.TabIndex = 1486
        LD10d_Total.TabStop = False
        LD10d_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD10e_Total
        '
        LD10e_Total.Anchor = AnchorStyles.None
        LD10e_Total.Location = New Point(1160, 2866)
        LD10e_Total.Margin = New Padding(4)
        LD10e_Total.Name = "LD10e_Total"
        LD10e_Total.ReadOnly = True
        LD10e_Total.Size = New Size(104, 26)
        LD10e_Total.TabIndex = 1489
        LD10e_Total.TabStop = False
        LD10e_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD10f_Total
        '
        LD10f_Total.Anchor = AnchorStyles.None
        LD10f_Total.Location = New Point(1160, 2905)
        LD10f_Total.Margin = New Padding(4)
        LD10f_Total.Name = "LD10f_Total"
        LD10f_Total.ReadOnly = True
        LD10f_Total.Size = New Size(104, 26)
        LD10f_Total.TabIndex = 1492
        LD10f_Total.TabStop = False
        LD10f_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD10g_Total
        '
        LD10g_Total.Anchor = AnchorStyles.None
        LD10g_Total.Location = New Point(1160, 2944)
        LD10g_Total.Margin = New Padding(4)
        LD10g_Total.Name = "LD10g_Total"
        LD10g_Total.ReadOnly = True
        LD10g_Total.Size = New Size(104, 26)
        LD10g_Total.TabIndex = 1495
        LD10g_Total.TabStop = False
        LD10g_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD10Total_Total
        '
        LD10Total_Total.Anchor = AnchorStyles.None
        LD10Total_Total.Location = New Point(1160, 2983)
        LD10Total_Total.Margin = New Padding(4)
        LD10Total_Total.Name = "LD10Total_Total"
        LD10Total_Total.ReadOnly = True
        LD10Total_Total.Size = New Size(104, 26)
        LD10Total_Total.TabIndex = 1498
        LD10Total_Total.TabStop = False
        LD10Total_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD10h_Total
        '
        LD10h_Total.Anchor = AnchorStyles.None
        LD10h_Total.Location = New Point(1160, 3022)
        LD10h_Total.Margin = New Padding(4)
        LD10h_Total.Name = "LD10h_Total"
        LD10h_Total.ReadOnly = True
        LD10h_Total.Size = New Size(104, 26)
        LD10h_Total.TabIndex = 1501
        LD10h_Total.TabStop = False
        LD10h_Total.TextAlign = HorizontalAlignment.Center
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Dock = DockStyle.Fill
        Label52.Location = New Point(6, 3017)
        Label52.Margin = New Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.Size = New Size(79, 37)
        Label52.TabIndex = 173
        Label52.Text = "10h"
        Label52.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = Color.DarkGray
        Label48.Dock = DockStyle.Fill
        Label48.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label48.Location = New Point(2, 3056)
        Label48.Margin = New Padding(0)
        Label48.Name = "Label48"
        Label48.Size = New Size(87, 37)
        Label48.TabIndex = 177
        Label48.Text = "11"
        Label48.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.BackColor = Color.DarkGray
        TableLayoutPanel1.SetColumnSpan(Label47, 4)
        Label47.Dock = DockStyle.Fill
        Label47.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label47.Location = New Point(91, 3056)
        Label47.Margin = New Padding(0)
        Label47.Name = "Label47"
        Label47.Size = New Size(1178, 37)
        Label47.TabIndex = 178
        Label47.Text = "Watoto waliosaidiwa kupumua"
        Label47.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Dock = DockStyle.Fill
        Label46.Location = New Point(6, 3095)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.Size = New Size(79, 37)
        Label46.TabIndex = 179
        Label46.Text = "11a"
        Label46.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Dock = DockStyle.Fill
        Label43.Location = New Point(95, 3095)
        Label43.Margin = New Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.Size = New Size(825, 37)
        Label43.TabIndex = 182
        Label43.Text = "Idadi ya Watoto Waliosaidiwa Kupumua-suction"
        Label43.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Dock = DockStyle.Fill
        Label44.Location = New Point(6, 3134)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.Size = New Size(79, 37)
        Label44.TabIndex = 181
        Label44.Text = "11b"
        Label44.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Dock = DockStyle.Fill
        Label45.Location = New Point(95, 3134)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New Size(825, 37)
        Label45.TabIndex = 180
        Label45.Text = "Idadi ya Watoto Waliosaidiwa Kupumua- stimulation"
        Label45.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Dock = DockStyle.Fill
        Label42.Location = New Point(6, 3173)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.Size = New Size(79, 37)
        Label42.TabIndex = 183
        Label42.Text = "11c"
        Label42.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Dock = DockStyle.Fill
        Label41.Location = New Point(95, 3173)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.Size = New Size(825, 37)
        Label41.TabIndex = 184
        Label41.Text = "Idadi ya Watoto Waliosaidiwa Kupumua- bag and Mask"
        Label41.TextAlign = ContentAlignment.MiddleLeft
        '
        'LD11a_U20
        '
        LD11a_U20.Anchor = AnchorStyles.None
        LD11a_U20.Location = New Point(930, 3100)
        LD11a_U20.Margin = New Padding(4)
        LD11a_U20.Name = "LD11a_U20"
        LD11a_U20.Size = New Size(104, 26)
        LD11a_U20.TabIndex = 1502
        LD11a_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD11a_G20
        '
        LD11a_G20.Anchor = AnchorStyles.None
        LD11a_G20.Location = New Point(1045, 3100)
        LD11a_G20.Margin = New Padding(4)
        LD11a_G20.Name = "LD11a_G20"
        LD11a_G20.Size = New Size(104, 26)
        LD11a_G20.TabIndex = 1503
        LD11a_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD11a_Total
        '
        LD11a_Total.Anchor = AnchorStyles.None
        LD11a_Total.Location = New Point(1160, 3100)
        LD11a_Total.Margin = New Padding(4)
        LD11a_Total.Name = "LD11a_Total"
        LD11a_Total.ReadOnly = True
        LD11a_Total.Size = New Size(104, 26)
        LD11a_Total.TabIndex = 1504
        LD11a_Total.TabStop = False
        LD11a_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD11b_U20
        '
        LD11b_U20.Anchor = AnchorStyles.None
        LD11b_U20.Location = New Point(930, 3139)
        LD11b_U20.Margin = New Padding(4)
        LD11b_U20.Name = "LD11b_U20"
        LD11b_U20.Size = New Size(104, 26)
        LD11b_U20.TabIndex = 1505
        LD11b_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD11b_G20
        '
        LD11b_G20.Anchor = AnchorStyles.None
        LD11b_G20.Location = New Point(1045, 3139)
        LD11b_G20.Margin = New Padding(4)
        LD11b_G20.Name = "LD11b_G20"
        LD11b_G20.Size = New Size(104, 26)
        LD11b_G20.TabIndex = 1506
        LD11b_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD11b_Total
        '
        LD11b_Total.Anchor = AnchorStyles.None
        LD11b_Total.Location = New Point(1160, 3139)
        LD11b_Total.Margin = New Padding(4)
        LD11b_Total.Name = "LD11b_Total"
        LD11b_Total.ReadOnly = True
        LD11b_Total.Size = New Size(104, 26)
        LD11b_Total.TabIndex = 1507
        LD11b_Total.TabStop = False
        LD11b_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD11c_U20
        '
        LD11c_U20.Anchor = AnchorStyles.None
        LD11c_U20.Location = New Point(930, 3178)
        LD11c_U20.Margin = New Padding(4)
        LD11c_U20.Name = "LD11c_U20"
        LD11c_U20.Size = New Size(104, 26)
        LD11c_U20.TabIndex = 1508
        LD11c_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD11c_G20
        '
        LD11c_G20.Anchor = AnchorStyles.None
        LD11c_G20.Location = New Point(1045, 3178)
        LD11c_G20.Margin = New Padding(4)
        LD11c_G20.Name = "LD11c_G20"
        LD11c_G20.Size = New Size(104, 26)
        LD11c_G20.TabIndex = 1509
        LD11c_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD11c_Total
        '
        LD11c_Total.Anchor = AnchorStyles.None
        LD11c_Total.Location = New Point(1160, 3178)
        LD11c_Total.Margin = New Padding(4)
        LD11c_Total.Name = "LD11c_Total"
        LD11c_Total.ReadOnly = True
        LD11c_Total.Size = New Size(104, 26)
        LD11c_Total.TabIndex = 1510
        LD11c_Total.TabStop = False
        LD11c_Total.TextAlign = HorizontalAlignment.Center
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = Color.DarkGray
        TableLayoutPanel1.SetColumnSpan(Label39, 4)
        Label39.Dock = DockStyle.Fill
        Label39.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label39.Location = New Point(91, 3212)
        Label39.Margin = New Padding(0)
        Label39.Name = "Label39"
        Label39.Size = New Size(1178, 37)
        Label39.TabIndex = 186
        Label39.Text = "Huduma nyinginezo"
        Label39.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Dock = DockStyle.Fill
        Label38.Location = New Point(6, 3251)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New Size(79, 37)
        Label38.TabIndex = 187
        Label38.Text = "12a"
        Label38.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Dock = DockStyle.Fill
        Label37.Location = New Point(95, 3251)
        Label37.Margin = New Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.Size = New Size(825, 37)
        Label37.TabIndex = 188
        Label37.Text = "Idadi ya Watoto walionyonyeshwa saa moja baada ya kuzaliwa"
        Label37.TextAlign = ContentAlignment.MiddleLeft
        '
        'LD12a_U20
        '
        LD12a_U20.Anchor = AnchorStyles.None
        LD12a_U20.Location = New Point(930, 3256)
        LD12a_U20.Margin = New Padding(4)
        LD12a_U20.Name = "LD12a_U20"
        LD12a_U20.Size = New Size(104, 26)
        LD12a_U20.TabIndex = 1511
        LD12a_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD12a_G20
        '
        LD12a_G20.Anchor = AnchorStyles.None
        LD12a_G20.Location = New Point(1045, 3256)
        LD12a_G20.Margin = New Padding(4)
        LD12a_G20.Name = "LD12a_G20"
        LD12a_G20.Size = New Size(104, 26)
        LD12a_G20.TabIndex = 1512
        LD12a_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD12a_Total
        '
        LD12a_Total.Anchor = AnchorStyles.None
        LD12a_Total.Location = New Point(1160, 3256)
        LD12a_Total.Margin = New Padding(4)
        LD12a_Total.Name = "LD12a_Total"
        LD12a_Total.ReadOnly = True
        LD12a_Total.Size = New Size(104, 26)
        LD12a_Total.TabIndex = 1513
        LD12a_Total.TabStop = False
        LD12a_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD12b_U20
        '
        LD12b_U20.Anchor = AnchorStyles.None
        LD12b_U20.Location = New Point(930, 3295)
        LD12b_U20.Margin = New Padding(4)
        LD12b_U20.Name = "LD12b_U20"
        LD12b_U20.Size = New Size(104, 26)
        LD12b_U20.TabIndex = 1514
        LD12b_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD12b_G20
        '
        LD12b_G20.Anchor = AnchorStyles.None
        LD12b_G20.Location = New Point(1045, 3295)
        LD12b_G20.Margin = New Padding(4)
        LD12b_G20.Name = "LD12b_G20"
        LD12b_G20.Size = New Size(104, 26)
        LD12b_G20.TabIndex = 1515
        LD12b_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD12b_Total
        '
        LD12b_Total.Anchor = AnchorStyles.None
        LD12b_Total.Location = New Point(1160, 3295)
        LD12b_Total.Margin = New Padding(4)
        LD12b_Total.Name = "LD12b_Total"
        LD12b_Total.ReadOnly = True
        LD12b_Total.Size = New Size(104, 26)
        LD12b_Total.TabIndex = 1516
        LD12b_Total.TabStop = False
        LD12b_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD12c_U20
        '
        LD12c_U20.Anchor = AnchorStyles.None
        LD12c_U20.Location = New Point(930, 3351)
        LD12c_U20.Margin = New Padding(4)
        LD12c_U20.Name = "LD12c_U20"
        LD12c_U20.Size = New Size(104, 26)
        LD12c_U20.TabIndex = 1517
        LD12c_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD12c_G20
        '
        LD12c_G20.Anchor = AnchorStyles.None
        LD12c_G20.Location = New Point(1045, 3351)
        LD12c_G20.Margin = New Padding(4)
        LD12c_G20.Name = "LD12c_G20"
        LD12c_G20.Size = New Size(104, 26)
        LD12c_G20.TabIndex = 1518
        LD12c_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD12c_Total
        '
        LD12c_Total.Anchor = AnchorStyles.None
        LD12c_Total.Location = New Point(1160, 3351)
        LD12c_Total.Margin = New Padding(4)
        LD12c_Total.Name = "LD12c_Total"
        LD12c_Total.ReadOnly = True
        LD12c_Total.Size = New Size(104, 26)
        LD12c_Total.TabIndex = 1519
        LD12c_Total.TabStop = False
        LD12c_Total.TextAlign = HorizontalAlignment.Center
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Dock = DockStyle.Fill
        Label36.Location = New Point(6, 3290)
        Label36.Margin = New Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.Size = New Size(79, 37)
        Label36.TabIndex = 189
        Label36.Text = "12b"
        Label36.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Dock = DockStyle.Fill
        Label35.Location = New Point(95, 3290)
        Label35.Margin = New Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New Size(825, 37)
        Label35.TabIndex = 190
        Label35.Text = "Idadi ya mama waliopewa rufaa"
        Label35.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Dock = DockStyle.Fill
        Label33.Location = New Point(95, 3329)
        Label33.Margin = New Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.Size = New Size(825, 71)
        Label33.TabIndex = 192
        Label33.Text = "Idadi ya watoto waliopewa rufaa"
        Label33.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Dock = DockStyle.Fill
        Label34.Location = New Point(6, 3329)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.Size = New Size(79, 71)
        Label34.TabIndex = 495
        Label34.Text = "12c"
        Label34.TextAlign = ContentAlignment.MiddleCenter
        '
        'LD3a_U20
        '
        LD3a_U20.Location = New Point(930, 447)
        LD3a_U20.Margin = New Padding(4)
        LD3a_U20.Name = "LD3a_U20"
        LD3a_U20.Size = New Size(104, 26)
        LD3a_U20.TabIndex = 1325
        LD3a_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD3a_G20
        '
        LD3a_G20.Location = New Point(1045, 447)
        LD3a_G20.Margin = New Padding(4)
        LD3a_G20.Name = "LD3a_G20"
        LD3a_G20.Size = New Size(104, 26)
        LD3a_G20.TabIndex = 1326
        LD3a_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD3a_Total
        '
        LD3a_Total.BackColor = SystemColors.Control
        LD3a_Total.Enabled = False
        LD3a_Total.Location = New Point(1160, 447)
        LD3a_Total.Margin = New Padding(4)
        LD3a_Total.Name = "LD3a_Total"
        LD3a_Total.ReadOnly = True
        LD3a_Total.Size = New Size(104, 26)
        LD3a_Total.TabIndex = 1327
        LD3a_Total.TabStop = False
        LD3a_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD5d_U20
        '
        LD5d_U20.Location = New Point(930, 1032)
        LD5d_U20.Margin = New Padding(4)
        LD5d_U20.Name = "LD5d_U20"
        LD5d_U20.Size = New Size(104, 26)
        LD5d_U20.TabIndex = 1361
        LD5d_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD5d_G20
        '
        LD5d_G20.Location = New Point(1045, 1032)
        LD5d_G20.Margin = New Padding(4)
        LD5d_G20.Name = "LD5d_G20"
        LD5d_G20.Size = New Size(104, 26)
        LD5d_G20.TabIndex = 1362
        LD5d_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD5d_Total
        '
        LD5d_Total.BackColor = SystemColors.Control
        LD5d_Total.Enabled = False
        LD5d_Total.Location = New Point(1160, 1032)
        LD5d_Total.Margin = New Padding(4)
        LD5d_Total.Name = "LD5d_Total"
        LD5d_Total.ReadOnly = True
        LD5d_Total.Size = New Size(104, 26)
        LD5d_Total.TabIndex = 1363
        LD5d_Total.TabStop = False
        LD5d_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6b_U20
        '
        LD6b_U20.Anchor = AnchorStyles.None
        LD6b_U20.Location = New Point(930, 1384)
        LD6b_U20.Margin = New Padding(4)
        LD6b_U20.Name = "LD6b_U20"
        LD6b_U20.Size = New Size(104, 26)
        LD6b_U20.TabIndex = 1385
        LD6b_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6b_G20
        '
        LD6b_G20.Anchor = AnchorStyles.None
        LD6b_G20.Location = New Point(1045, 1384)
        LD6b_G20.Margin = New Padding(4)
        LD6b_G20.Name = "LD6b_G20"
        LD6b_G20.Size = New Size(104, 26)
        LD6b_G20.TabIndex = 1386
        LD6b_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6b_Total
        '
        LD6b_Total.Anchor = AnchorStyles.None
        LD6b_Total.Location = New Point(1160, 1384)
        LD6b_Total.Margin = New Padding(4)
        LD6b_Total.Name = "LD6b_Total"
        LD6b_Total.ReadOnly = True
        LD6b_Total.Size = New Size(104, 26)
        LD6b_Total.TabIndex = 1387
        LD6b_Total.TabStop = False
        LD6b_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6c_U20
        '
        LD6c_U20.Anchor = AnchorStyles.None
        LD6c_U20.Location = New Point(930, 1423)
        LD6c_U20.Margin = New Padding(4)
        LD6c_U20.Name = "LD6c_U20"
        LD6c_U20.Size = New Size(104, 26)
        LD6c_U20.TabIndex = 1388
        LD6c_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6c_G20
        '
        LD6c_G20.Anchor = AnchorStyles.None
        LD6c_G20.Location = New Point(1045, 1423)
        LD6c_G20.Margin = New Padding(4)
        LD6c_G20.Name = "LD6c_G20"
        LD6c_G20.Size = New Size(104, 26)
        LD6c_G20.TabIndex = 1389
        LD6c_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6c_Total
        '
        LD6c_Total.Anchor = AnchorStyles.None
        LD6c_Total.Location = New Point(1160, 1423)
        LD6c_Total.Margin = New Padding(4)
        LD6c_Total.Name = "LD6c_Total"
        LD6c_Total.ReadOnly = True
        LD6c_Total.Size = New Size(104, 26)
        LD6c_Total.TabIndex = 1390
        LD6c_Total.TabStop = False
        LD6c_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6d_U20
        '
        LD6d_U20.Anchor = AnchorStyles.None
        LD6d_U20.Location = New Point(930, 1462)
        LD6d_U20.Margin = New Padding(4)
        LD6d_U20.Name = "LD6d_U20"
        LD6d_U20.Size = New Size(104, 26)
        LD6d_U20.TabIndex = 1391
        LD6d_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6d_G20
        '
        LD6d_G20.Anchor = AnchorStyles.None
        LD6d_G20.Location = New Point(1045, 1462)
        LD6d_G20.Margin = New Padding(4)
        LD6d_G20.Name = "LD6d_G20"
        LD6d_G20.Size = New Size(104, 26)
        LD6d_G20.TabIndex = 1392
        LD6d_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6d_Total
        '
        LD6d_Total.Anchor = AnchorStyles.None
        LD6d_Total.Location = New Point(1160, 1462)
        LD6d_Total.Margin = New Padding(4)
        LD6d_Total.Name = "LD6d_Total"
        LD6d_Total.ReadOnly = True
        LD6d_Total.Size = New Size(104, 26)
        LD6d_Total.TabIndex = 1393
        LD6d_Total.TabStop = False
        LD6d_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6e_U20
        '
        LD6e_U20.Anchor = AnchorStyles.None
        LD6e_U20.Location = New Point(930, 1501)
        LD6e_U20.Margin = New Padding(4)
        LD6e_U20.Name = "LD6e_U20"
        LD6e_U20.Size = New Size(104, 26)
        LD6e_U20.TabIndex = 1394
        LD6e_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6e_G20
        '
        LD6e_G20.Anchor = AnchorStyles.None
        LD6e_G20.Location = New Point(1045, 1501)
        LD6e_G20.Margin = New Padding(4)
        LD6e_G20.Name = "LD6e_G20"
        LD6e_G20.Size = New Size(104, 26)
        LD6e_G20.TabIndex = 1395
        LD6e_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6e_Total
        '
        LD6e_Total.Anchor = AnchorStyles.None
        LD6e_Total.Location = New Point(1160, 1501)
        LD6e_Total.Margin = New Padding(4)
        LD6e_Total.Name = "LD6e_Total"
        LD6e_Total.ReadOnly = True
        LD6e_Total.Size = New Size(104, 26)
        LD6e_Total.TabIndex = 1396
        LD6e_Total.TabStop = False
        LD6e_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6f_U20
        '
        LD6f_U20.Anchor = AnchorStyles.None
        LD6f_U20.Location = New Point(930, 1540)
        LD6f_U20.Margin = New Padding(4)
        LD6f_U20.Name = "LD6f_U20"
        LD6f_U20.Size = New Size(104, 26)
        LD6f_U20.TabIndex = 1397
        LD6f_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6f_G20
        '
        LD6f_G20.Anchor = AnchorStyles.None
        LD6f_G20.Location = New Point(1045, 1540)
        LD6f_G20.Margin = New Padding(4)
        LD6f_G20.Name = "LD6f_G20"
        LD6f_G20.Size = New Size(104, 26)
        LD6f_G20.TabIndex = 1398
        LD6f_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6f_Total
        '
        LD6f_Total.Anchor = AnchorStyles.None
        LD6f_Total.Location = New Point(1160, 1540)
        LD6f_Total.Margin = New Padding(4)
        LD6f_Total.Name = "LD6f_Total"
        LD6f_Total.ReadOnly = True
        LD6f_Total.Size = New Size(104, 26)
        LD6f_Total.TabIndex = 1399
        LD6f_Total.TabStop = False
        LD6f_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6g_U20
        '
        LD6g_U20.Anchor = AnchorStyles.None
        LD6g_U20.Location = New Point(930, 1579)
        LD6g_U20.Margin = New Padding(4)
        LD6g_U20.Name = "LD6g_U20"
        LD6g_U20.Size = New Size(104, 26)
        LD6g_U20.TabIndex = 1400
        LD6g_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6g_G20
        '
        LD6g_G20.Anchor = AnchorStyles.None
        LD6g_G20.Location = New Point(1045, 1579)
        LD6g_G20.Margin = New Padding(4)
        LD6g_G20.Name = "LD6g_G20"
        LD6g_G20.Size = New Size(104, 26)
        LD6g_G20.TabIndex = 1401
        LD6g_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6g_Total
        '
        LD6g_Total.Anchor = AnchorStyles.None
        LD6g_Total.Location = New Point(1160, 1579)
        LD6g_Total.Margin = New Padding(4)
        LD6g_Total.Name = "LD6g_Total"
        LD6g_Total.ReadOnly = True
        LD6g_Total.Size = New Size(104, 26)
        LD6g_Total.TabIndex = 1402
        LD6g_Total.TabStop = False
        LD6g_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD6h_U20
        '
        LD6h_U20.Location = New Point(930, 1617)
        LD6h_U20.Margin = New Padding(4)
        LD6h_U20.Name = "LD6h_U20"
        LD6h_U20.Size = New Size(104, 26)
        LD6h_U20.TabIndex = 1403
        LD6h_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD6h_G20
        '
        LD6h_G20.Location = New Point(1045, 1617)
        LD6h_G20.Margin = New Padding(4)
        LD6h_G20.Name = "LD6h_G20"
        LD6h_G20.Size = New Size(104, 26)
        LD6h_G20.TabIndex = 1404
        LD6h_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD6h_Total
        '
        LD6h_Total.BackColor = SystemColors.Control
        LD6h_Total.Enabled = False
        LD6h_Total.Location = New Point(1160, 1617)
        LD6h_Total.Margin = New Padding(4)
        LD6h_Total.Name = "LD6h_Total"
        LD6h_Total.ReadOnly = True
        LD6h_Total.Size = New Size(104, 26)
        LD6h_Total.TabIndex = 1405
        LD6h_Total.TabStop = False
        LD6h_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD8e_U20
        '
        LD8e_U20.Anchor = AnchorStyles.None
        LD8e_U20.Location = New Point(930, 2125)
        LD8e_U20.Margin = New Padding(4)
        LD8e_U20.Name = "LD8e_U20"
        LD8e_U20.Size = New Size(104, 26)
        LD8e_U20.TabIndex = 1436
        LD8e_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD8c_U20
        '
        LD8c_U20.Anchor = AnchorStyles.None
        LD8c_U20.Location = New Point(930, 2008)
        LD8c_U20.Margin = New Padding(4)
        LD8c_U20.Name = "LD8c_U20"
        LD8c_U20.Size = New Size(104, 26)
        LD8c_U20.TabIndex = 1427
        LD8c_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD8e_G20
        '
        LD8e_G20.Anchor = AnchorStyles.None
        LD8e_G20.Location = New Point(1045, 2125)
        LD8e_G20.Margin = New Padding(4)
        LD8e_G20.Name = "LD8e_G20"
        LD8e_G20.Size = New Size(104, 26)
        LD8e_G20.TabIndex = 1437
        LD8e_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD8c_G20
        '
        LD8c_G20.Anchor = AnchorStyles.None
        LD8c_G20.Location = New Point(1045, 2008)
        LD8c_G20.Margin = New Padding(4)
        LD8c_G20.Name = "LD8c_G20"
        LD8c_G20.Size = New Size(104, 26)
        LD8c_G20.TabIndex = 1428
        LD8c_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD8e_Total
        '
        LD8e_Total.Anchor = AnchorStyles.None
        LD8e_Total.Location = New Point(1160, 2125)
        LD8e_Total.Margin = New Padding(4)
        LD8e_Total.Name = "LD8e_Total"
        LD8e_Total.ReadOnly = True
        LD8e_Total.Size = New Size(104, 26)
        LD8e_Total.TabIndex = 1438
        LD8e_Total.TabStop = False
        LD8e_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD8c_Total
        '
        LD8c_Total.Anchor = AnchorStyles.None
        LD8c_Total.Location = New Point(1160, 2008)
        LD8c_Total.Margin = New Padding(4)
        LD8c_Total.Name = "LD8c_Total"
        LD8c_Total.ReadOnly = True
        LD8c_Total.Size = New Size(104, 26)
        LD8c_Total.TabIndex = 1429
        LD8c_Total.TabStop = False
        LD8c_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD4e_U20
        '
        LD4e_U20.Location = New Point(930, 720)
        LD4e_U20.Margin = New Padding(4)
        LD4e_U20.Name = "LD4e_U20"
        LD4e_U20.Size = New Size(104, 26)
        LD4e_U20.TabIndex = 1343
        LD4e_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD4e_G20
        '
        LD4e_G20.Location = New Point(1045, 720)
        LD4e_G20.Margin = New Padding(4)
        LD4e_G20.Name = "LD4e_G20"
        LD4e_G20.Size = New Size(104, 26)
        LD4e_G20.TabIndex = 1344
        LD4e_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD4e_Total
        '
        LD4e_Total.BackColor = SystemColors.Control
        LD4e_Total.Enabled = False
        LD4e_Total.Location = New Point(1160, 720)
        LD4e_Total.Margin = New Padding(4)
        LD4e_Total.Name = "LD4e_Total"
        LD4e_Total.ReadOnly = True
        LD4e_Total.Size = New Size(104, 26)
        LD4e_Total.TabIndex = 1345
        LD4e_Total.TabStop = False
        LD4e_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD4f_U20
        '
        LD4f_U20.Location = New Point(930, 759)
        LD4f_U20.Margin = New Padding(4)
        LD4f_U20.Name = "LD4f_U20"
        LD4f_U20.Size = New Size(104, 26)
        LD4f_U20.TabIndex = 1346
        LD4f_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD4f_G20
        '
        LD4f_G20.Location = New Point(1045, 759)
        LD4f_G20.Margin = New Padding(4)
        LD4f_G20.Name = "LD4f_G20"
        LD4f_G20.Size = New Size(104, 26)
        LD4f_G20.TabIndex = 1347
        LD4f_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD4f_Total
        '
        LD4f_Total.BackColor = SystemColors.Control
        LD4f_Total.Enabled = False
        LD4f_Total.Location = New Point(1160, 759)
        LD4f_Total.Margin = New Padding(4)
        LD4f_Total.Name = "LD4f_Total"
        LD4f_Total.ReadOnly = True
        LD4f_Total.Size = New Size(104, 26)
        LD4f_Total.TabIndex = 1348
        LD4f_Total.TabStop = False
        LD4f_Total.TextAlign = HorizontalAlignment.Center
        '
        'LD4g_U20
        '
        LD4g_U20.Location = New Point(930, 798)
        LD4g_U20.Margin = New Padding(4)
        LD4g_U20.Name = "LD4g_U20"
        LD4g_U20.Size = New Size(104, 26)
        LD4g_U20.TabIndex = 1349
        LD4g_U20.TextAlign = HorizontalAlignment.Center
        '
        'LD4g_G20
        '
        LD4g_G20.Location = New Point(1045, 798)
        LD4g_G20.Margin = New Padding(4)
        LD4g_G20.Name = "LD4g_G20"
        LD4g_G20.Size = New Size(104, 26)
        LD4g_G20.TabIndex = 1350
        LD4g_G20.TextAlign = HorizontalAlignment.Center
        '
        'LD4g_Total
        '
        LD4g_Total.BackColor = SystemColors.Control
        LD4g_Total.Enabled = False
        LD4g_Total.Location = New Point(1160, 798)
        LD4g_Total.Margin = New Padding(4)
        LD4g_Total.Name = "LD4g_Total"
        LD4g_Total.ReadOnly = True
        LD4g_Total.Size = New Size(104, 26)
        LD4g_Total.TabIndex = 1351
        LD4g_Total.TabStop = False
        LD4g_Total.TextAlign = HorizontalAlignment.Center
        '
        'MC
        '
        MC.AutoScroll = True
        MC.BackColor = SystemColors.Control
        MC.Controls.Add(TableLayoutPanel4)
        MC.Location = New Point(4, 28)
        MC.Margin = New Padding(4)
        MC.Name = "MC"
        MC.Padding = New Padding(4)
        MC.Size = New Size(1279, 3420)
        MC.TabIndex = 6
        MC.Text = "MTOTO ALIYEZALIWA NA MAMA MWENYE VVU"
        '
        'TableLayoutPanel4
        '
        TableLayoutPanel4.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        TableLayoutPanel4.AutoScroll = True
        TableLayoutPanel4.AutoSize = True
        TableLayoutPanel4.AutoSizeMode = AutoSizeMode.GrowAndShrink
        TableLayoutPanel4.BackColor = SystemColors.Control
        TableLayoutPanel4.CellBorderStyle = TableLayoutPanelCellBorderStyle.Inset
        TableLayoutPanel4.ColumnCount = 3
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 1159.0!))
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 111.0!))
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 0.0!))
        TableLayoutPanel4.Controls.Add(MC09, 1, 9)
        TableLayoutPanel4.Controls.Add(MC08, 1, 8)
        TableLayoutPanel4.Controls.Add(MC05, 1, 5)
        TableLayoutPanel4.Controls.Add(MC04, 1, 4)
        TableLayoutPanel4.Controls.Add(MC03, 1, 3)
        TableLayoutPanel4.Controls.Add(MC02, 1, 2)
        TableLayoutPanel4.Controls.Add(Label20, 0, 1)
        TableLayoutPanel4.Controls.Add(Label23, 0, 2)
        TableLayoutPanel4.Controls.Add(Label28, 0, 3)
        TableLayoutPanel4.Controls.Add(MC01, 1, 1)
        TableLayoutPanel4.Controls.Add(Label62, 0, 7)
        TableLayoutPanel4.Controls.Add(Label63, 0, 8)
        TableLayoutPanel4.Controls.Add(Label64, 0, 9)
        TableLayoutPanel4.Controls.Add(Label65, 0, 10)
        TableLayoutPanel4.Controls.Add(MC06, 1, 6)
        TableLayoutPanel4.Controls.Add(MC07, 1, 7)
        TableLayoutPanel4.Controls.Add(MC10, 1, 10)
        TableLayoutPanel4.Controls.Add(Label66, 1, 0)
        TableLayoutPanel4.Controls.Add(Label67, 0, 11)
        TableLayoutPanel4.Controls.Add(Label68, 0, 12)
        TableLayoutPanel4.Controls.Add(Label69, 0, 13)
        TableLayoutPanel4.Controls.Add(MC11, 1, 11)
        TableLayoutPanel4.Controls.Add(MC12, 1, 12)
        TableLayoutPanel4.Controls.Add(MC13, 1, 13)
        TableLayoutPanel4.Controls.Add(MC14, 1, 14)
        TableLayoutPanel4.Controls.Add(Label108, 0, 14)
        TableLayoutPanel4.Controls.Add(Label109, 0, 15)
        TableLayoutPanel4.Controls.Add(Label110, 0, 16)
        TableLayoutPanel4.Controls.Add(Label111, 0, 17)
        TableLayoutPanel4.Controls.Add(Label112, 0, 18)
        TableLayoutPanel4.Controls.Add(MC15, 1, 15)
        TableLayoutPanel4.Controls.Add(MC16, 1, 16)
        TableLayoutPanel4.Controls.Add(MC17, 1, 17)
        TableLayoutPanel4.Controls.Add(MC18, 1, 18)
        TableLayoutPanel4.Controls.Add(Label113, 0, 19)
        TableLayoutPanel4.Controls.Add(MC19, 1, 19)
        TableLayoutPanel4.Controls.Add(Label56, 0, 4)
        TableLayoutPanel4.Controls.Add(Label29, 0, 6)
        TableLayoutPanel4.Controls.Add(Label61, 0, 5)
        TableLayoutPanel4.Location = New Point(0, 0)
        TableLayoutPanel4.Margin = New Padding(4)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 21
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 43.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 0.0!))
        TableLayoutPanel4.Size = New Size(1278, 904)
        TableLayoutPanel4.TabIndex = 13
        '
        'MC09
        '
        MC09.Anchor = AnchorStyles.None
        MC09.Location = New Point(1170, 417)
        MC09.Margin = New Padding(4)
        MC09.Name = "MC09"
        MC09.Size = New Size(97, 22)
        MC09.TabIndex = 1609
        MC09.TextAlign = HorizontalAlignment.Center
        '
        'MC08
        '
        MC08.Anchor = AnchorStyles.None
        MC08.Location = New Point(1170, 372)
        MC08.Margin = New Padding(4)
        MC08.Name = "MC08"
        MC08.Size = New Size(97, 22)
        MC08.TabIndex = 1608
        MC08.TextAlign = HorizontalAlignment.Center
        '
        'MC05
        '
        MC05.Anchor = AnchorStyles.None
        MC05.Location = New Point(1170, 237)
        MC05.Margin = New Padding(4)
        MC05.Name = "MC05"
        MC05.Size = New Size(97, 22)
        MC05.TabIndex = 1605
        MC05.TextAlign = HorizontalAlignment.Center
        '
        'MC04
        '
        MC04.Anchor = AnchorStyles.None
        MC04.Location = New Point(1170, 192)
        MC04.Margin = New Padding(4)
        MC04.Name = "MC04"
        MC04.Size = New Size(97, 22)
        MC04.TabIndex = 1604
        MC04.TextAlign = HorizontalAlignment.Center
        '
        'MC03
        '
        MC03.Anchor = AnchorStyles.None
        MC03.Location = New Point(1170, 147)
        MC03.Margin = New Padding(4)
        MC03.Name = "MC03"
        MC03.Size = New Size(97, 22)
        MC03.TabIndex = 1603
        MC03.TextAlign = HorizontalAlignment.Center
        '
        'MC02
        '
        MC02.Anchor = AnchorStyles.None
        MC02.Location = New Point(1170, 102)
        MC02.Margin = New Padding(4)
        MC02.Name = "MC02"
        MC02.Size = New Size(97, 22)
        MC02.TabIndex = 1602
        MC02.TextAlign = HorizontalAlignment.Center
        '
        'Label20
        '
        Label20.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Label20.AutoSize = True
        Label20.BackColor = SystemColors.ButtonFace
        Label20.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label20.Location = New Point(6, 47)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New Size(1151, 43)
        Label20.TabIndex = 2
        Label20.Text = "MC 01: Jumla ya watoto waliozaliwa na mama wanaoishi na VVU walioandikishwa  kat" &
    "ika robo hii ya mwaka"
        Label20.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Label23.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Label23.AutoSize = True
        Label23.BackColor = SystemColors.ButtonFace
        Label23.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label23.Location = New Point(6, 92)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.Size = New Size(1151, 43)
        Label23.TabIndex = 4
        Label23.Text = "MC 02: Idadi ya watoto walioandikishwa katika robo hii ya mwaka ambao walioanzis" &
    "hiwa NVP Syrup baada ya kuzaliwa  "
        Label23.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Label28.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Label28.AutoSize = True
        Label28.BackColor = SystemColors.ButtonFace
        Label28.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label28.Location = New Point(6, 137)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New Size(1151, 43)
        Label28.TabIndex = 5
        Label28.Text = "MC 03: Idadi ya watoto walioandikishwa katika robo hii ya mwaka na kuanzishiwa NV" &
    "P Syrup katika hudhurio la kwanza RCH"
        Label28.TextAlign = ContentAlignment.MiddleLeft
        '
        'MC01
        '
        MC01.Anchor = AnchorStyles.None
        MC01.Location = New Point(1170, 57)
        MC01.Margin = New Padding(4)
        MC01.Name = "MC01"
        MC01.Size = New Size(97, 22)
        MC01.TabIndex = 1601
        MC01.TextAlign = HorizontalAlignment.Center
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.BackColor = SystemColors.ButtonFace
        Label62.Dock = DockStyle.Fill
        Label62.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label62.Location = New Point(6, 317)
        Label62.Margin = New Padding(4, 0, 4, 0)
        Label62.Name = "Label62"
        Label62.Size = New Size(1151, 43)
        Label62.TabIndex = 138
        Label62.Text = "MC 07: Jumla ya watoto walioanzishiwa dawa ya co-trimoxazole (CTX) wakiwa na umri" &
    " wa wiki nne hadi kufikia miezi 2 katika robo hii ya mwaka"
        Label62.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.BackColor = SystemColors.ButtonFace
        Label63.Dock = DockStyle.Fill
        Label63.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label63.Location = New Point(6, 362)
        Label63.Margin = New Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.Size = New Size(1151, 43)
        Label63.TabIndex = 137
    End Sub

End Class
