Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RVS35to39
        '
        RVS35to39.Size = New System.Drawing.Size(71, 22)
        RVS35to39.TabIndex = 4030
        RVS35to39.TabStop = False
        RVS35to39.TextAlign = HorizontalAlignment.Center
        'RVSF35to39
        '
        RVSF35to39.Anchor = AnchorStyles.None
        RVSF35to39.Location = New System.Drawing.Point(249, 453)
        RVSF35to39.Margin = New System.Windows.Forms.Padding(4)
        RVSF35to39.MaxLength = 20
        RVSF35to39.Name = "RVSF35to39"
        RVSF35to39.Size = New System.Drawing.Size(71, 22)
        RVSF35to39.TabIndex = 10066
        RVSF35to39.TextAlign = HorizontalAlignment.Center
        '
        'RVSM35to39
        '
        RVSM35to39.Anchor = AnchorStyles.None
        RVSM35to39.Location = New System.Drawing.Point(167, 453)
        RVSM35to39.Margin = New System.Windows.Forms.Padding(4)
        RVSM35to39.MaxLength = 20
        RVSM35to39.Name = "RVSM35to39"
        RVSM35to39.Size = New System.Drawing.Size(71, 22)
        RVSM35to39.TabIndex = 10065
        RVSM35to39.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed30to34
        '
        Suppressed30to34.Anchor = AnchorStyles.None
        Suppressed30to34.BackColor = SystemColors.Info
        Suppressed30to34.Enabled = False
        Suppressed30to34.Location = New System.Drawing.Point(1374, 414)
        Suppressed30to34.Margin = New System.Windows.Forms.Padding(4)
        Suppressed30to34.MaxLength = 20
        Suppressed30to34.Name = "Suppressed30to34"
        Suppressed30to34.Size = New System.Drawing.Size(71, 22)
        Suppressed30to34.TabIndex = 4027
        Suppressed30to34.TabStop = False
        Suppressed30to34.TextAlign = HorizontalAlignment.Center
        '
        'RTVT30to34_Total
        '
        RTVT30to34_Total.Anchor = AnchorStyles.None
        RTVT30to34_Total.BackColor = SystemColors.Info
        RTVT30to34_Total.Enabled = False
        RTVT30to34_Total.Location = New System.Drawing.Point(1250, 414)
        RTVT30to34_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT30to34_Total.MaxLength = 20
        RTVT30to34_Total.Name = "RTVT30to34_Total"
        RTVT30to34_Total.Size = New System.Drawing.Size(71, 22)
        RTVT30to34_Total.TabIndex = 4026
        RTVT30to34_Total.TabStop = False
        RTVT30to34_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT30to34
        '
        TVT30to34.Anchor = AnchorStyles.None
        TVT30to34.BackColor = SystemColors.Info
        TVT30to34.Enabled = False
        TVT30to34.Location = New System.Drawing.Point(1168, 414)
        TVT30to34.Margin = New System.Windows.Forms.Padding(4)
        TVT30to34.MaxLength = 20
        TVT30to34.Name = "TVT30to34"
        TVT30to34.Size = New System.Drawing.Size(71, 22)
        TVT30to34.TabIndex = 4025
        TVT30to34.TabStop = False
        TVT30to34.TextAlign = HorizontalAlignment.Center
        '
        'TVTF30to34
        '
        TVTF30to34.Anchor = AnchorStyles.None
        TVTF30to34.Location = New System.Drawing.Point(1086, 414)
        TVTF30to34.Margin = New System.Windows.Forms.Padding(4)
        TVTF30to34.MaxLength = 20
        TVTF30to34.Name = "TVTF30to34"
        TVTF30to34.Size = New System.Drawing.Size(71, 22)
        TVTF30to34.TabIndex = 10064
        TVTF30to34.TextAlign = HorizontalAlignment.Center
        '
        'TVTM30to34
        '
        TVTM30to34.Anchor = AnchorStyles.None
        TVTM30to34.Location = New System.Drawing.Point(1004, 414)
        TVTM30to34.Margin = New System.Windows.Forms.Padding(4)
        TVTM30to34.MaxLength = 20
        TVTM30to34.Name = "TVTM30to34"
        TVTM30to34.Size = New System.Drawing.Size(71, 22)
        TVTM30to34.TabIndex = 10063
        TVTM30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVT30to34
        '
        RVT30to34.Anchor = AnchorStyles.None
        RVT30to34.BackColor = SystemColors.Info
        RVT30to34.Enabled = False
        RVT30to34.Location = New System.Drawing.Point(922, 414)
        RVT30to34.Margin = New System.Windows.Forms.Padding(4)
        RVT30to34.MaxLength = 20
        RVT30to34.Name = "RVT30to34"
        RVT30to34.Size = New System.Drawing.Size(71, 22)
        RVT30to34.TabIndex = 4022
        RVT30to34.TabStop = False
        RVT30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVTF30to34
        '
        RVTF30to34.Anchor = AnchorStyles.None
        RVTF30to34.Location = New System.Drawing.Point(840, 414)
        RVTF30to34.Margin = New System.Windows.Forms.Padding(4)
        RVTF30to34.MaxLength = 20
        RVTF30to34.Name = "RVTF30to34"
        RVTF30to34.Size = New System.Drawing.Size(71, 22)
        RVTF30to34.TabIndex = 10062
        RVTF30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVTM30to34
        '
        RVTM30to34.Anchor = AnchorStyles.None
        RVTM30to34.Location = New System.Drawing.Point(758, 414)
        RVTM30to34.Margin = New System.Windows.Forms.Padding(4)
        RVTM30to34.MaxLength = 20
        RVTM30to34.Name = "RVTM30to34"
        RVTM30to34.Size = New System.Drawing.Size(71, 22)
        RVTM30to34.TabIndex = 10061
        RVTM30to34.TextAlign = HorizontalAlignment.Center
        '
        'RTVS30to34_Total
        '
        RTVS30to34_Total.Anchor = AnchorStyles.None
        RTVS30to34_Total.BackColor = SystemColors.Info
        RTVS30to34_Total.Enabled = False
        RTVS30to34_Total.Location = New System.Drawing.Point(659, 414)
        RTVS30to34_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS30to34_Total.MaxLength = 20
        RTVS30to34_Total.Name = "RTVS30to34_Total"
        RTVS30to34_Total.Size = New System.Drawing.Size(71, 22)
        RTVS30to34_Total.TabIndex = 4019
        RTVS30to34_Total.TabStop = False
        RTVS30to34_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS30to34
        '
        TVS30to34.Anchor = AnchorStyles.None
        TVS30to34.BackColor = SystemColors.Info
        TVS30to34.Enabled = False
        TVS30to34.Location = New System.Drawing.Point(577, 414)
        TVS30to34.Margin = New System.Windows.Forms.Padding(4)
        TVS30to34.MaxLength = 20
        TVS30to34.Name = "TVS30to34"
        TVS30to34.Size = New System.Drawing.Size(71, 22)
        TVS30to34.TabIndex = 4018
        TVS30to34.TabStop = False
        TVS30to34.TextAlign = HorizontalAlignment.Center
        '
        'TVSF30to34
        '
        TVSF30to34.Anchor = AnchorStyles.None
        TVSF30to34.Location = New System.Drawing.Point(495, 414)
        TVSF30to34.Margin = New System.Windows.Forms.Padding(4)
        TVSF30to34.MaxLength = 20
        TVSF30to34.Name = "TVSF30to34"
        TVSF30to34.Size = New System.Drawing.Size(71, 22)
        TVSF30to34.TabIndex = 10060
        TVSF30to34.TextAlign = HorizontalAlignment.Center
        '
        'TVSM30to34
        '
        TVSM30to34.Anchor = AnchorStyles.None
        TVSM30to34.Location = New System.Drawing.Point(413, 414)
        TVSM30to34.Margin = New System.Windows.Forms.Padding(4)
        TVSM30to34.MaxLength = 20
        TVSM30to34.Name = "TVSM30to34"
        TVSM30to34.Size = New System.Drawing.Size(71, 22)
        TVSM30to34.TabIndex = 10059
        TVSM30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVS30to34
        '
        RVS30to34.Anchor = AnchorStyles.None
        RVS30to34.BackColor = SystemColors.Info
        RVS30to34.Enabled = False
        RVS30to34.Location = New System.Drawing.Point(331, 414)
        RVS30to34.Margin = New System.Windows.Forms.Padding(4)
        RVS30to34.MaxLength = 20
        RVS30to34.Name = "RVS30to34"
        RVS30to34.Size = New System.Drawing.Size(71, 22)
        RVS30to34.TabIndex = 4015
        RVS30to34.TabStop = False
        RVS30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVSF30to34
        '
        RVSF30to34.Anchor = AnchorStyles.None
        RVSF30to34.Location = New System.Drawing.Point(249, 414)
        RVSF30to34.Margin = New System.Windows.Forms.Padding(4)
        RVSF30to34.MaxLength = 20
        RVSF30to34.Name = "RVSF30to34"
        RVSF30to34.Size = New System.Drawing.Size(71, 22)
        RVSF30to34.TabIndex = 10058
        RVSF30to34.TextAlign = HorizontalAlignment.Center
        '
        'RVSM30to34
        '
        RVSM30to34.Anchor = AnchorStyles.None
        RVSM30to34.Location = New System.Drawing.Point(167, 414)
        RVSM30to34.Margin = New System.Windows.Forms.Padding(4)
        RVSM30to34.MaxLength = 20
        RVSM30to34.Name = "RVSM30to34"
        RVSM30to34.Size = New System.Drawing.Size(71, 22)
        RVSM30to34.TabIndex = 10057
        RVSM30to34.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed25to29
        '
        Suppressed25to29.Anchor = AnchorStyles.None
        Suppressed25to29.BackColor = SystemColors.Info
        Suppressed25to29.Enabled = False
        Suppressed25to29.Location = New System.Drawing.Point(1374, 376)
        Suppressed25to29.Margin = New System.Windows.Forms.Padding(4)
        Suppressed25to29.MaxLength = 20
        Suppressed25to29.Name = "Suppressed25to29"
        Suppressed25to29.Size = New System.Drawing.Size(71, 22)
        Suppressed25to29.TabIndex = 4012
        Suppressed25to29.TabStop = False
        Suppressed25to29.TextAlign = HorizontalAlignment.Center
        '
        'RTVT25to29_Total
        '
        RTVT25to29_Total.Anchor = AnchorStyles.None
        RTVT25to29_Total.BackColor = SystemColors.Info
        RTVT25to29_Total.Enabled = False
        RTVT25to29_Total.Location = New System.Drawing.Point(1250, 376)
        RTVT25to29_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT25to29_Total.MaxLength = 20
        RTVT25to29_Total.Name = "RTVT25to29_Total"
        RTVT25to29_Total.Size = New System.Drawing.Size(71, 22)
        RTVT25to29_Total.TabIndex = 4011
        RTVT25to29_Total.TabStop = False
        RTVT25to29_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT25to29
        '
        TVT25to29.Anchor = AnchorStyles.None
        TVT25to29.BackColor = SystemColors.Info
        TVT25to29.Enabled = False
        TVT25to29.Location = New System.Drawing.Point(1168, 376)
        TVT25to29.Margin = New System.Windows.Forms.Padding(4)
        TVT25to29.MaxLength = 20
        TVT25to29.Name = "TVT25to29"
        TVT25to29.Size = New System.Drawing.Size(71, 22)
        TVT25to29.TabIndex = 4010
        TVT25to29.TabStop = False
        TVT25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVT25to29
        '
        RVT25to29.Anchor = AnchorStyles.None
        RVT25to29.BackColor = SystemColors.Info
        RVT25to29.Enabled = False
        RVT25to29.Location = New System.Drawing.Point(922, 376)
        RVT25to29.Margin = New System.Windows.Forms.Padding(4)
        RVT25to29.MaxLength = 20
        RVT25to29.Name = "RVT25to29"
        RVT25to29.Size = New System.Drawing.Size(71, 22)
        RVT25to29.TabIndex = 4007
        RVT25to29.TabStop = False
        RVT25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVTF25to29
        '
        RVTF25to29.Anchor = AnchorStyles.None
        RVTF25to29.Location = New System.Drawing.Point(840, 376)
        RVTF25to29.Margin = New System.Windows.Forms.Padding(4)
        RVTF25to29.MaxLength = 20
        RVTF25to29.Name = "RVTF25to29"
        RVTF25to29.Size = New System.Drawing.Size(71, 22)
        RVTF25to29.TabIndex = 10054
        RVTF25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVTM25to29
        '
        RVTM25to29.Anchor = AnchorStyles.None
        RVTM25to29.Location = New System.Drawing.Point(758, 376)
        RVTM25to29.Margin = New System.Windows.Forms.Padding(4)
        RVTM25to29.MaxLength = 20
        RVTM25to29.Name = "RVTM25to29"
        RVTM25to29.Size = New System.Drawing.Size(71, 22)
        RVTM25to29.TabIndex = 10053
        RVTM25to29.TextAlign = HorizontalAlignment.Center
        '
        'RTVS25to29_Total
        '
        RTVS25to29_Total.Anchor = AnchorStyles.None
        RTVS25to29_Total.BackColor = SystemColors.Info
        RTVS25to29_Total.Enabled = False
        RTVS25to29_Total.Location = New System.Drawing.Point(659, 376)
        RTVS25to29_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS25to29_Total.MaxLength = 20
        RTVS25to29_Total.Name = "RTVS25to29_Total"
        RTVS25to29_Total.Size = New System.Drawing.Size(71, 22)
        RTVS25to29_Total.TabIndex = 4004
        RTVS25to29_Total.TabStop = False
        RTVS25to29_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS25to29
        '
        TVS25to29.Anchor = AnchorStyles.None
        TVS25to29.BackColor = SystemColors.Info
        TVS25to29.Enabled = False
        TVS25to29.Location = New System.Drawing.Point(577, 376)
        TVS25to29.Margin = New System.Windows.Forms.Padding(4)
        TVS25to29.MaxLength = 20
        TVS25to29.Name = "TVS25to29"
        TVS25to29.Size = New System.Drawing.Size(71, 22)
        TVS25to29.TabIndex = 4003
        TVS25to29.TabStop = False
        TVS25to29.TextAlign = HorizontalAlignment.Center
        '
        'TVSF25to29
        '
        TVSF25to29.Anchor = AnchorStyles.None
        TVSF25to29.Location = New System.Drawing.Point(495, 376)
        TVSF25to29.Margin = New System.Windows.Forms.Padding(4)
        TVSF25to29.MaxLength = 20
        TVSF25to29.Name = "TVSF25to29"
        TVSF25to29.Size = New System.Drawing.Size(71, 22)
        TVSF25to29.TabIndex = 10052
        TVSF25to29.TextAlign = HorizontalAlignment.Center
        '
        'TVSM25to29
        '
        TVSM25to29.Anchor = AnchorStyles.None
        TVSM25to29.Location = New System.Drawing.Point(413, 376)
        TVSM25to29.Margin = New System.Windows.Forms.Padding(4)
        TVSM25to29.MaxLength = 20
        TVSM25to29.Name = "TVSM25to29"
        TVSM25to29.Size = New System.Drawing.Size(71, 22)
        TVSM25to29.TabIndex = 10051
        TVSM25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVS25to29
        '
        RVS25to29.Anchor = AnchorStyles.None
        RVS25to29.BackColor = SystemColors.Info
        RVS25to29.Enabled = False
        RVS25to29.Location = New System.Drawing.Point(331, 376)
        RVS25to29.Margin = New System.Windows.Forms.Padding(4)
        RVS25to29.MaxLength = 20
        RVS25to29.Name = "RVS25to29"
        RVS25to29.Size = New System.Drawing.Size(71, 22)
        RVS25to29.TabIndex = 4000
        RVS25to29.TabStop = False
        RVS25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVSF25to29
        '
        RVSF25to29.Anchor = AnchorStyles.None
        RVSF25to29.Location = New System.Drawing.Point(249, 376)
        RVSF25to29.Margin = New System.Windows.Forms.Padding(4)
        RVSF25to29.MaxLength = 20
        RVSF25to29.Name = "RVSF25to29"
        RVSF25to29.Size = New System.Drawing.Size(71, 22)
        RVSF25to29.TabIndex = 10050
        RVSF25to29.TextAlign = HorizontalAlignment.Center
        '
        'RVSM25to29
        '
        RVSM25to29.Anchor = AnchorStyles.None
        RVSM25to29.Location = New System.Drawing.Point(167, 376)
        RVSM25to29.Margin = New System.Windows.Forms.Padding(4)
        RVSM25to29.MaxLength = 20
        RVSM25to29.Name = "RVSM25to29"
        RVSM25to29.Size = New System.Drawing.Size(71, 22)
        RVSM25to29.TabIndex = 10049
        RVSM25to29.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed20to24
        '
        Suppressed20to24.Anchor = AnchorStyles.None
        Suppressed20to24.BackColor = SystemColors.Info
        Suppressed20to24.Enabled = False
        Suppressed20to24.Location = New System.Drawing.Point(1374, 338)
        Suppressed20to24.Margin = New System.Windows.Forms.Padding(4)
        Suppressed20to24.MaxLength = 20
        Suppressed20to24.Name = "Suppressed20to24"
        Suppressed20to24.Size = New System.Drawing.Size(71, 22)
        Suppressed20to24.TabIndex = 3997
        Suppressed20to24.TabStop = False
        Suppressed20to24.TextAlign = HorizontalAlignment.Center
        '
        'RTVT20to24_Total
        '
        RTVT20to24_Total.Anchor = AnchorStyles.None
        RTVT20to24_Total.BackColor = SystemColors.Info
        RTVT20to24_Total.Enabled = False
        RTVT20to24_Total.Location = New System.Drawing.Point(1250, 338)
        RTVT20to24_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT20to24_Total.MaxLength = 20
        RTVT20to24_Total.Name = "RTVT20to24_Total"
        RTVT20to24_Total.Size = New System.Drawing.Size(71, 22)
        RTVT20to24_Total.TabIndex = 3996
        RTVT20to24_Total.TabStop = False
        RTVT20to24_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT20to24
        '
        TVT20to24.Anchor = AnchorStyles.None
        TVT20to24.BackColor = SystemColors.Info
        TVT20to24.Enabled = False
        TVT20to24.Location = New System.Drawing.Point(1168, 338)
        TVT20to24.Margin = New System.Windows.Forms.Padding(4)
        TVT20to24.MaxLength = 20
        TVT20to24.Name = "TVT20to24"
        TVT20to24.Size = New System.Drawing.Size(71, 22)
        TVT20to24.TabIndex = 3995
        TVT20to24.TabStop = False
        TVT20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVT20to24
        '
        RVT20to24.Anchor = AnchorStyles.None
        RVT20to24.BackColor = SystemColors.Info
        RVT20to24.Enabled = False
        RVT20to24.Location = New System.Drawing.Point(922, 338)
        RVT20to24.Margin = New System.Windows.Forms.Padding(4)
        RVT20to24.MaxLength = 20
        RVT20to24.Name = "RVT20to24"
        RVT20to24.Size = New System.Drawing.Size(71, 22)
        RVT20to24.TabIndex = 3992
        RVT20to24.TabStop = False
        RVT20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVTF20to24
        '
        RVTF20to24.Anchor = AnchorStyles.None
        RVTF20to24.Location = New System.Drawing.Point(840, 338)
        RVTF20to24.Margin = New System.Windows.Forms.Padding(4)
        RVTF20to24.MaxLength = 20
        RVTF20to24.Name = "RVTF20to24"
        RVTF20to24.Size = New System.Drawing.Size(71, 22)
        RVTF20to24.TabIndex = 10046
        RVTF20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVTM20to24
        '
        RVTM20to24.Anchor = AnchorStyles.None
        RVTM20to24.Location = New System.Drawing.Point(758, 338)
        RVTM20to24.Margin = New System.Windows.Forms.Padding(4)
        RVTM20to24.MaxLength = 20
        RVTM20to24.Name = "RVTM20to24"
        RVTM20to24.Size = New System.Drawing.Size(71, 22)
        RVTM20to24.TabIndex = 10045
        RVTM20to24.TextAlign = HorizontalAlignment.Center
        '
        'RTVS20to24_Total
        '
        RTVS20to24_Total.Anchor = AnchorStyles.None
        RTVS20to24_Total.BackColor = SystemColors.Info
        RTVS20to24_Total.Enabled = False
        RTVS20to24_Total.Location = New System.Drawing.Point(659, 338)
        RTVS20to24_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS20to24_Total.MaxLength = 20
        RTVS20to24_Total.Name = "RTVS20to24_Total"
        RTVS20to24_Total.Size = New System.Drawing.Size(71, 22)
        RTVS20to24_Total.TabIndex = 3989
        RTVS20to24_Total.TabStop = False
        RTVS20to24_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS20to24
        '
        TVS20to24.Anchor = AnchorStyles.None
        TVS20to24.BackColor = SystemColors.Info
        TVS20to24.Enabled = False
        TVS20to24.Location = New System.Drawing.Point(577, 338)
        TVS20to24.Margin = New System.Windows.Forms.Padding(4)
        TVS20to24.MaxLength = 20
        TVS20to24.Name = "TVS20to24"
        TVS20to24.Size = New System.Drawing.Size(71, 22)
        TVS20to24.TabIndex = 3988
        TVS20to24.TabStop = False
        TVS20to24.TextAlign = HorizontalAlignment.Center
        '
        'TVSF20to24
        '
        TVSF20to24.Anchor = AnchorStyles.None
        TVSF20to24.Location = New System.Drawing.Point(495, 338)
        TVSF20to24.Margin = New System.Windows.Forms.Padding(4)
        TVSF20to24.MaxLength = 20
        TVSF20to24.Name = "TVSF20to24"
        TVSF20to24.Size = New System.Drawing.Size(71, 22)
        TVSF20to24.TabIndex = 10044
        TVSF20to24.TextAlign = HorizontalAlignment.Center
        '
        'TVSM20to24
        '
        TVSM20to24.Anchor = AnchorStyles.None
        TVSM20to24.Location = New System.Drawing.Point(413, 338)
        TVSM20to24.Margin = New System.Windows.Forms.Padding(4)
        TVSM20to24.MaxLength = 20
        TVSM20to24.Name = "TVSM20to24"
        TVSM20to24.Size = New System.Drawing.Size(71, 22)
        TVSM20to24.TabIndex = 10043
        TVSM20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVS20to24
        '
        RVS20to24.Anchor = AnchorStyles.None
        RVS20to24.BackColor = SystemColors.Info
        RVS20to24.Enabled = False
        RVS20to24.Location = New System.Drawing.Point(331, 338)
        RVS20to24.Margin = New System.Windows.Forms.Padding(4)
        RVS20to24.MaxLength = 20
        RVS20to24.Name = "RVS20to24"
        RVS20to24.Size = New System.Drawing.Size(71, 22)
        RVS20to24.TabIndex = 3985
        RVS20to24.TabStop = False
        RVS20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVSF20to24
        '
        RVSF20to24.Anchor = AnchorStyles.None
        RVSF20to24.Location = New System.Drawing.Point(249, 338)
        RVSF20to24.Margin = New System.Windows.Forms.Padding(4)
        RVSF20to24.MaxLength = 20
        RVSF20to24.Name = "RVSF20to24"
        RVSF20to24.Size = New System.Drawing.Size(71, 22)
        RVSF20to24.TabIndex = 10042
        RVSF20to24.TextAlign = HorizontalAlignment.Center
        '
        'RVSM20to24
        '
        RVSM20to24.Anchor = AnchorStyles.None
        RVSM20to24.Location = New System.Drawing.Point(167, 338)
        RVSM20to24.Margin = New System.Windows.Forms.Padding(4)
        RVSM20to24.MaxLength = 20
        RVSM20to24.Name = "RVSM20to24"
        RVSM20to24.Size = New System.Drawing.Size(71, 22)
        RVSM20to24.TabIndex = 10041
        RVSM20to24.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed15to19
        '
        Suppressed15to19.Anchor = AnchorStyles.None
        Suppressed15to19.BackColor = SystemColors.Info
        Suppressed15to19.Enabled = False
        Suppressed15to19.Location = New System.Drawing.Point(1374, 300)
        Suppressed15to19.Margin = New System.Windows.Forms.Padding(4)
        Suppressed15to19.MaxLength = 20
        Suppressed15to19.Name = "Suppressed15to19"
        Suppressed15to19.Size = New System.Drawing.Size(71, 22)
        Suppressed15to19.TabIndex = 3982
        Suppressed15to19.TabStop = False
        Suppressed15to19.TextAlign = HorizontalAlignment.Center
        '
        'RTVT15to19_Total
        '
        RTVT15to19_Total.Anchor = AnchorStyles.None
        RTVT15to19_Total.BackColor = SystemColors.Info
        RTVT15to19_Total.Enabled = False
        RTVT15to19_Total.Location = New System.Drawing.Point(1250, 300)
        RTVT15to19_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT15to19_Total.MaxLength = 20
        RTVT15to19_Total.Name = "RTVT15to19_Total"
        RTVT15to19_Total.Size = New System.Drawing.Size(71, 22)
        RTVT15to19_Total.TabIndex = 3981
        RTVT15to19_Total.TabStop = False
        RTVT15to19_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT15to19
        '
        TVT15to19.Anchor = AnchorStyles.None
        TVT15to19.BackColor = SystemColors.Info
        TVT15to19.Enabled = False
        TVT15to19.Location = New System.Drawing.Point(1168, 300)
        TVT15to19.Margin = New System.Windows.Forms.Padding(4)
        TVT15to19.MaxLength = 20
        TVT15to19.Name = "TVT15to19"
        TVT15to19.Size = New System.Drawing.Size(71, 22)
        TVT15to19.TabIndex = 3980
        TVT15to19.TabStop = False
        TVT15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVT15to19
        '
        RVT15to19.Anchor = AnchorStyles.None
        RVT15to19.BackColor = SystemColors.Info
        RVT15to19.Enabled = False
        RVT15to19.Location = New System.Drawing.Point(922, 300)
        RVT15to19.Margin = New System.Windows.Forms.Padding(4)
        RVT15to19.MaxLength = 20
        RVT15to19.Name = "RVT15to19"
        RVT15to19.Size = New System.Drawing.Size(71, 22)
        RVT15to19.TabIndex = 3977
        RVT15to19.TabStop = False
        RVT15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVTF15to19
        '
        RVTF15to19.Anchor = AnchorStyles.None
        RVTF15to19.Location = New System.Drawing.Point(840, 300)
        RVTF15to19.Margin = New System.Windows.Forms.Padding(4)
        RVTF15to19.MaxLength = 20
        RVTF15to19.Name = "RVTF15to19"
        RVTF15to19.Size = New System.Drawing.Size(71, 22)
        RVTF15to19.TabIndex = 10038
        RVTF15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVTM15to19
        '
        RVTM15to19.Anchor = AnchorStyles.None
        RVTM15to19.Location = New System.Drawing.Point(758, 300)
        RVTM15to19.Margin = New System.Windows.Forms.Padding(4)
        RVTM15to19.MaxLength = 20
        RVTM15to19.Name = "RVTM15to19"
        RVTM15to19.Size = New System.Drawing.Size(71, 22)
        RVTM15to19.TabIndex = 10037
        RVTM15to19.TextAlign = HorizontalAlignment.Center
        '
        'RTVS15to19_Total
        '
        RTVS15to19_Total.Anchor = AnchorStyles.None
        RTVS15to19_Total.BackColor = SystemColors.Info
        RTVS15to19_Total.Enabled = False
        RTVS15to19_Total.Location = New System.Drawing.Point(659, 300)
        RTVS15to19_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS15to19_Total.MaxLength = 20
        RTVS15to19_Total.Name = "RTVS15to19_Total"
        RTVS15to19_Total.Size = New System.Drawing.Size(71, 22)
        RTVS15to19_Total.TabIndex = 3974
        RTVS15to19_Total.TabStop = False
        RTVS15to19_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS15to19
        '
        TVS15to19.Anchor = AnchorStyles.None
        TVS15to19.BackColor = SystemColors.Info
        TVS15to19.Enabled = False
        TVS15to19.Location = New System.Drawing.Point(577, 300)
        TVS15to19.Margin = New System.Windows.Forms.Padding(4)
        TVS15to19.MaxLength = 20
        TVS15to19.Name = "TVS15to19"
        TVS15to19.Size = New System.Drawing.Size(71, 22)
        TVS15to19.TabIndex = 3973
        TVS15to19.TabStop = False
        TVS15to19.TextAlign = HorizontalAlignment.Center
        '
        'TVSF15to19
        '
        TVSF15to19.Anchor = AnchorStyles.None
        TVSF15to19.Location = New System.Drawing.Point(495, 300)
        TVSF15to19.Margin = New System.Windows.Forms.Padding(4)
        TVSF15to19.MaxLength = 20
        TVSF15to19.Name = "TVSF15to19"
        TVSF15to19.Size = New System.Drawing.Size(71, 22)
        TVSF15to19.TabIndex = 10036
        TVSF15to19.TextAlign = HorizontalAlignment.Center
        '
        'TVSM15to19
        '
        TVSM15to19.Anchor = AnchorStyles.None
        TVSM15to19.Location = New System.Drawing.Point(413, 300)
        TVSM15to19.Margin = New System.Windows.Forms.Padding(4)
        TVSM15to19.MaxLength = 20
        TVSM15to19.Name = "TVSM15to19"
        TVSM15to19.Size = New System.Drawing.Size(71, 22)
        TVSM15to19.TabIndex = 10035
        TVSM15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVS15to19
        '
        RVS15to19.Anchor = AnchorStyles.None
        RVS15to19.BackColor = SystemColors.Info
        RVS15to19.Enabled = False
        RVS15to19.Location = New System.Drawing.Point(331, 300)
        RVS15to19.Margin = New System.Windows.Forms.Padding(4)
        RVS15to19.MaxLength = 20
        RVS15to19.Name = "RVS15to19"
        RVS15to19.Size = New System.Drawing.Size(71, 22)
        RVS15to19.TabIndex = 3970
        RVS15to19.TabStop = False
        RVS15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVSF15to19
        '
        RVSF15to19.Anchor = AnchorStyles.None
        RVSF15to19.Location = New System.Drawing.Point(249, 300)
        RVSF15to19.Margin = New System.Windows.Forms.Padding(4)
        RVSF15to19.MaxLength = 20
        RVSF15to19.Name = "RVSF15to19"
        RVSF15to19.Size = New System.Drawing.Size(71, 22)
        RVSF15to19.TabIndex = 10034
        RVSF15to19.TextAlign = HorizontalAlignment.Center
        '
        'RVSM15to19
        '
        RVSM15to19.Anchor = AnchorStyles.None
        RVSM15to19.Location = New System.Drawing.Point(167, 300)
        RVSM15to19.Margin = New System.Windows.Forms.Padding(4)
        RVSM15to19.MaxLength = 20
        RVSM15to19.Name = "RVSM15to19"
        RVSM15to19.Size = New System.Drawing.Size(71, 22)
        RVSM15to19.TabIndex = 10033
        RVSM15to19.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed10to14
        '
        Suppressed10to14.Anchor = AnchorStyles.None
        Suppressed10to14.BackColor = SystemColors.Info
        Suppressed10to14.Enabled = False
        Suppressed10to14.Location = New System.Drawing.Point(1374, 262)
        Suppressed10to14.Margin = New System.Windows.Forms.Padding(4)
        Suppressed10to14.MaxLength = 20
        Suppressed10to14.Name = "Suppressed10to14"
        Suppressed10to14.Size = New System.Drawing.Size(71, 22)
        Suppressed10to14.TabIndex = 3967
        Suppressed10to14.TabStop = False
        Suppressed10to14.TextAlign = HorizontalAlignment.Center
        '
        'RTVT10to14_Total
        '
        RTVT10to14_Total.Anchor = AnchorStyles.None
        RTVT10to14_Total.BackColor = SystemColors.Info
        RTVT10to14_Total.Enabled = False
        RTVT10to14_Total.Location = New System.Drawing.Point(1250, 262)
        RTVT10to14_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT10to14_Total.MaxLength = 20
        RTVT10to14_Total.Name = "RTVT10to14_Total"
        RTVT10to14_Total.Size = New System.Drawing.Size(71, 22)
        RTVT10to14_Total.TabIndex = 3966
        RTVT10to14_Total.TabStop = False
        RTVT10to14_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT10to14
        '
        TVT10to14.Anchor = AnchorStyles.None
        TVT10to14.BackColor = SystemColors.Info
        TVT10to14.Enabled = False
        TVT10to14.Location = New System.Drawing.Point(1168, 262)
        TVT10to14.Margin = New System.Windows.Forms.Padding(4)
        TVT10to14.MaxLength = 20
        TVT10to14.Name = "TVT10to14"
        TVT10to14.Size = New System.Drawing.Size(71, 22)
        TVT10to14.TabIndex = 3965
        TVT10to14.TabStop = False
        TVT10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVT10to14
        '
        RVT10to14.Anchor = AnchorStyles.None
        RVT10to14.BackColor = SystemColors.Info
        RVT10to14.Enabled = False
        RVT10to14.Location = New System.Drawing.Point(922, 262)
        RVT10to14.Margin = New System.Windows.Forms.Padding(4)
        RVT10to14.MaxLength = 20
        RVT10to14.Name = "RVT10to14"
        RVT10to14.Size = New System.Drawing.Size(71, 22)
        RVT10to14.TabIndex = 3962
        RVT10to14.TabStop = False
        RVT10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVTF10to14
        '
        RVTF10to14.Anchor = AnchorStyles.None
        RVTF10to14.Location = New System.Drawing.Point(840, 262)
        RVTF10to14.Margin = New System.Windows.Forms.Padding(4)
        RVTF10to14.MaxLength = 20
        RVTF10to14.Name = "RVTF10to14"
        RVTF10to14.Size = New System.Drawing.Size(71, 22)
        RVTF10to14.TabIndex = 10030
        RVTF10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVTM10to14
        '
        RVTM10to14.Anchor = AnchorStyles.None
        RVTM10to14.Location = New System.Drawing.Point(758, 262)
        RVTM10to14.Margin = New System.Windows.Forms.Padding(4)
        RVTM10to14.MaxLength = 20
        RVTM10to14.Name = "RVTM10to14"
        RVTM10to14.Size = New System.Drawing.Size(71, 22)
        RVTM10to14.TabIndex = 10029
        RVTM10to14.TextAlign = HorizontalAlignment.Center
        '
        'RTVS10to14_Total
        '
        RTVS10to14_Total.Anchor = AnchorStyles.None
        RTVS10to14_Total.BackColor = SystemColors.Info
        RTVS10to14_Total.Enabled = False
        RTVS10to14_Total.Location = New System.Drawing.Point(659, 262)
        RTVS10to14_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS10to14_Total.MaxLength = 20
        RTVS10to14_Total.Name = "RTVS10to14_Total"
        RTVS10to14_Total.Size = New System.Drawing.Size(71, 22)
        RTVS10to14_Total.TabIndex = 3959
        RTVS10to14_Total.TabStop = False
        RTVS10to14_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS10to14
        '
        TVS10to14.Anchor = AnchorStyles.None
        TVS10to14.BackColor = SystemColors.Info
        TVS10to14.Enabled = False
        TVS10to14.Location = New System.Drawing.Point(577, 262)
        TVS10to14.Margin = New System.Windows.Forms.Padding(4)
        TVS10to14.MaxLength = 20
        TVS10to14.Name = "TVS10to14"
        TVS10to14.Size = New System.Drawing.Size(71, 22)
        TVS10to14.TabIndex = 3958
        TVS10to14.TabStop = False
        TVS10to14.TextAlign = HorizontalAlignment.Center
        '
        'TVSF10to14
        '
        TVSF10to14.Anchor = AnchorStyles.None
        TVSF10to14.Location = New System.Drawing.Point(495, 262)
        TVSF10to14.Margin = New System.Windows.Forms.Padding(4)
        TVSF10to14.MaxLength = 20
        TVSF10to14.Name = "TVSF10to14"
        TVSF10to14.Size = New System.Drawing.Size(71, 22)
        TVSF10to14.TabIndex = 10028
        TVSF10to14.TextAlign = HorizontalAlignment.Center
        '
        'TVSM10to14
        '
        TVSM10to14.Anchor = AnchorStyles.None
        TVSM10to14.Location = New System.Drawing.Point(413, 262)
        TVSM10to14.Margin = New System.Windows.Forms.Padding(4)
        TVSM10to14.MaxLength = 20
        TVSM10to14.Name = "TVSM10to14"
        TVSM10to14.Size = New System.Drawing.Size(71, 22)
        TVSM10to14.TabIndex = 10027
        TVSM10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVS10to14
        '
        RVS10to14.Anchor = AnchorStyles.None
        RVS10to14.BackColor = SystemColors.Info
        RVS10to14.Enabled = False
        RVS10to14.Location = New System.Drawing.Point(331, 262)
        RVS10to14.Margin = New System.Windows.Forms.Padding(4)
        RVS10to14.MaxLength = 20
        RVS10to14.Name = "RVS10to14"
        RVS10to14.Size = New System.Drawing.Size(71, 22)
        RVS10to14.TabIndex = 3955
        RVS10to14.TabStop = False
        RVS10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVSF10to14
        '
        RVSF10to14.Anchor = AnchorStyles.None
        RVSF10to14.Location = New System.Drawing.Point(249, 262)
        RVSF10to14.Margin = New System.Windows.Forms.Padding(4)
        RVSF10to14.MaxLength = 20
        RVSF10to14.Name = "RVSF10to14"
        RVSF10to14.Size = New System.Drawing.Size(71, 22)
        RVSF10to14.TabIndex = 10026
        RVSF10to14.TextAlign = HorizontalAlignment.Center
        '
        'RVSM10to14
        '
        RVSM10to14.Anchor = AnchorStyles.None
        RVSM10to14.Location = New System.Drawing.Point(167, 262)
        RVSM10to14.Margin = New System.Windows.Forms.Padding(4)
        RVSM10to14.MaxLength = 20
        RVSM10to14.Name = "RVSM10to14"
        RVSM10to14.Size = New System.Drawing.Size(71, 22)
        RVSM10to14.TabIndex = 10025
        RVSM10to14.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed5to9
        '
        Suppressed5to9.Anchor = AnchorStyles.None
        Suppressed5to9.BackColor = SystemColors.Info
        Suppressed5to9.Enabled = False
        Suppressed5to9.Location = New System.Drawing.Point(1374, 224)
        Suppressed5to9.Margin = New System.Windows.Forms.Padding(4)
        Suppressed5to9.MaxLength = 20
        Suppressed5to9.Name = "Suppressed5to9"
        Suppressed5to9.Size = New System.Drawing.Size(71, 22)
        Suppressed5to9.TabIndex = 3952
        Suppressed5to9.TabStop = False
        Suppressed5to9.TextAlign = HorizontalAlignment.Center
        '
        'RTVT5to9_Total
        '
        RTVT5to9_Total.Anchor = AnchorStyles.None
        RTVT5to9_Total.BackColor = SystemColors.Info
        RTVT5to9_Total.Enabled = False
        RTVT5to9_Total.Location = New System.Drawing.Point(1250, 224)
        RTVT5to9_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT5to9_Total.MaxLength = 20
        RTVT5to9_Total.Name = "RTVT5to9_Total"
        RTVT5to9_Total.Size = New System.Drawing.Size(71, 22)
        RTVT5to9_Total.TabIndex = 3951
        RTVT5to9_Total.TabStop = False
        RTVT5to9_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT5to9
        '
        TVT5to9.Anchor = AnchorStyles.None
        TVT5to9.BackColor = SystemColors.Info
        TVT5to9.Enabled = False
        TVT5to9.Location = New System.Drawing.Point(1168, 224)
        TVT5to9.Margin = New System.Windows.Forms.Padding(4)
        TVT5to9.MaxLength = 20
        TVT5to9.Name = "TVT5to9"
        TVT5to9.Size = New System.Drawing.Size(71, 22)
        TVT5to9.TabIndex = 3950
        TVT5to9.TabStop = False
        TVT5to9.TextAlign = HorizontalAlignment.Center
        '
        'TVTF5to9
        '
        TVTF5to9.Anchor = AnchorStyles.None
        TVTF5to9.Location = New System.Drawing.Point(1086, 224)
        TVTF5to9.Margin = New System.Windows.Forms.Padding(4)
        TVTF5to9.MaxLength = 20
        TVTF5to9.Name = "TVTF5to9"
        TVTF5to9.Size = New System.Drawing.Size(71, 22)
        TVTF5to9.TabIndex = 10024
        TVTF5to9.TextAlign = HorizontalAlignment.Center
        '
        'TVTM5to9
        '
        TVTM5to9.Anchor = AnchorStyles.None
        TVTM5to9.Location = New System.Drawing.Point(1004, 224)
        TVTM5to9.Margin = New System.Windows.Forms.Padding(4)
        TVTM5to9.MaxLength = 20
        TVTM5to9.Name = "TVTM5to9"
        TVTM5to9.Size = New System.Drawing.Size(71, 22)
        TVTM5to9.TabIndex = 10023
        TVTM5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVT5to9
        '
        RVT5to9.Anchor = AnchorStyles.None
        RVT5to9.BackColor = SystemColors.Info
        RVT5to9.Enabled = False
        RVT5to9.Location = New System.Drawing.Point(922, 224)
        RVT5to9.Margin = New System.Windows.Forms.Padding(4)
        RVT5to9.MaxLength = 20
        RVT5to9.Name = "RVT5to9"
        RVT5to9.Size = New System.Drawing.Size(71, 22)
        RVT5to9.TabIndex = 3947
        RVT5to9.TabStop = False
        RVT5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVTF5to9
        '
        RVTF5to9.Anchor = AnchorStyles.None
        RVTF5to9.Location = New System.Drawing.Point(840, 224)
        RVTF5to9.Margin = New System.Windows.Forms.Padding(4)
        RVTF5to9.MaxLength = 20
        RVTF5to9.Name = "RVTF5to9"
        RVTF5to9.Size = New System.Drawing.Size(71, 22)
        RVTF5to9.TabIndex = 10022
        RVTF5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVTM5to9
        '
        RVTM5to9.Anchor = AnchorStyles.None
        RVTM5to9.Location = New System.Drawing.Point(758, 224)
        RVTM5to9.Margin = New System.Windows.Forms.Padding(4)
        RVTM5to9.MaxLength = 20
        RVTM5to9.Name = "RVTM5to9"
        RVTM5to9.Size = New System.Drawing.Size(71, 22)
        RVTM5to9.TabIndex = 10021
        RVTM5to9.TextAlign = HorizontalAlignment.Center
        '
        'RTVS5to9_Total
        '
        RTVS5to9_Total.Anchor = AnchorStyles.None
        RTVS5to9_Total.BackColor = SystemColors.Info
        RTVS5to9_Total.Enabled = False
        RTVS5to9_Total.Location = New System.Drawing.Point(659, 224)
        RTVS5to9_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS5to9_Total.MaxLength = 20
        RTVS5to9_Total.Name = "RTVS5to9_Total"
        RTVS5to9_Total.Size = New System.Drawing.Size(71, 22)
        RTVS5to9_Total.TabIndex = 3944
        RTVS5to9_Total.TabStop = False
        RTVS5to9_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS5to9
        '
        TVS5to9.Anchor = AnchorStyles.None
        TVS5to9.BackColor = SystemColors.Info
        TVS5to9.Enabled = False
        TVS5to9.Location = New System.Drawing.Point(577, 224)
        TVS5to9.Margin = New System.Windows.Forms.Padding(4)
        TVS5to9.MaxLength = 20
        TVS5to9.Name = "TVS5to9"
        TVS5to9.Size = New System.Drawing.Size(71, 22)
        TVS5to9.TabIndex = 3943
        TVS5to9.TabStop = False
        TVS5to9.TextAlign = HorizontalAlignment.Center
        '
        'TVSF5to9
        '
        TVSF5to9.Anchor = AnchorStyles.None
        TVSF5to9.Location = New System.Drawing.Point(495, 224)
        TVSF5to9.Margin = New System.Windows.Forms.Padding(4)
        TVSF5to9.MaxLength = 20
        TVSF5to9.Name = "TVSF5to9"
        TVSF5to9.Size = New System.Drawing.Size(71, 22)
        TVSF5to9.TabIndex = 10020
        TVSF5to9.TextAlign = HorizontalAlignment.Center
        '
        'TVSM5to9
        '
        TVSM5to9.Anchor = AnchorStyles.None
        TVSM5to9.Location = New System.Drawing.Point(413, 224)
        TVSM5to9.Margin = New System.Windows.Forms.Padding(4)
        TVSM5to9.MaxLength = 20
        TVSM5to9.Name = "TVSM5to9"
        TVSM5to9.Size = New System.Drawing.Size(71, 22)
        TVSM5to9.TabIndex = 10019
        TVSM5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVS5to9
        '
        RVS5to9.Anchor = AnchorStyles.None
        RVS5to9.BackColor = SystemColors.Info
        RVS5to9.Enabled = False
        RVS5to9.Location = New System.Drawing.Point(331, 224)
        RVS5to9.Margin = New System.Windows.Forms.Padding(4)
        RVS5to9.MaxLength = 20
        RVS5to9.Name = "RVS5to9"
        RVS5to9.Size = New System.Drawing.Size(71, 22)
        RVS5to9.TabIndex = 3940
        RVS5to9.TabStop = False
        RVS5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVSF5to9
        '
        RVSF5to9.Anchor = AnchorStyles.None
        RVSF5to9.Location = New System.Drawing.Point(249, 224)
        RVSF5to9.Margin = New System.Windows.Forms.Padding(4)
        RVSF5to9.MaxLength = 20
        RVSF5to9.Name = "RVSF5to9"
        RVSF5to9.Size = New System.Drawing.Size(71, 22)
        RVSF5to9.TabIndex = 10018
        RVSF5to9.TextAlign = HorizontalAlignment.Center
        '
        'RVSM5to9
        '
        RVSM5to9.Anchor = AnchorStyles.None
        RVSM5to9.Location = New System.Drawing.Point(167, 224)
        RVSM5to9.Margin = New System.Windows.Forms.Padding(4)
        RVSM5to9.MaxLength = 20
        RVSM5to9.Name = "RVSM5to9"
        RVSM5to9.Size = New System.Drawing.Size(71, 22)
        RVSM5to9.TabIndex = 10017
        RVSM5to9.TextAlign = HorizontalAlignment.Center
        '
        'Suppressed1to4
        '
        Suppressed1to4.Anchor = AnchorStyles.None
        Suppressed1to4.BackColor = SystemColors.Info
        Suppressed1to4.Enabled = False
        Suppressed1to4.Location = New System.Drawing.Point(1374, 186)
        Suppressed1to4.Margin = New System.Windows.Forms.Padding(4)
        Suppressed1to4.MaxLength = 20
        Suppressed1to4.Name = "Suppressed1to4"
        Suppressed1to4.Size = New System.Drawing.Size(71, 22)
        Suppressed1to4.TabIndex = 3937
        Suppressed1to4.TabStop = False
        Suppressed1to4.TextAlign = HorizontalAlignment.Center
        '
        'RTVT1to4_Total
        '
        RTVT1to4_Total.Anchor = AnchorStyles.None
        RTVT1to4_Total.BackColor = SystemColors.Info
        RTVT1to4_Total.Enabled = False
        RTVT1to4_Total.Location = New System.Drawing.Point(1250, 186)
        RTVT1to4_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT1to4_Total.MaxLength = 20
        RTVT1to4_Total.Name = "RTVT1to4_Total"
        RTVT1to4_Total.Size = New System.Drawing.Size(71, 22)
        RTVT1to4_Total.TabIndex = 3936
        RTVT1to4_Total.TabStop = False
        RTVT1to4_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVT1to4
        '
        TVT1to4.Anchor = AnchorStyles.None
        TVT1to4.BackColor = SystemColors.Info
        TVT1to4.Enabled = False
        TVT1to4.Location = New System.Drawing.Point(1168, 186)
        TVT1to4.Margin = New System.Windows.Forms.Padding(4)
        TVT1to4.MaxLength = 20
        TVT1to4.Name = "TVT1to4"
        TVT1to4.Size = New System.Drawing.Size(71, 22)
        TVT1to4.TabIndex = 3935
        TVT1to4.TabStop = False
        TVT1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVT1to4
        '
        RVT1to4.Anchor = AnchorStyles.None
        RVT1to4.BackColor = SystemColors.Info
        RVT1to4.Enabled = False
        RVT1to4.Location = New System.Drawing.Point(922, 186)
        RVT1to4.Margin = New System.Windows.Forms.Padding(4)
        RVT1to4.MaxLength = 20
        RVT1to4.Name = "RVT1to4"
        RVT1to4.Size = New System.Drawing.Size(71, 22)
        RVT1to4.TabIndex = 3932
        RVT1to4.TabStop = False
        RVT1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVTF1to4
        '
        RVTF1to4.Anchor = AnchorStyles.None
        RVTF1to4.Location = New System.Drawing.Point(840, 186)
        RVTF1to4.Margin = New System.Windows.Forms.Padding(4)
        RVTF1to4.MaxLength = 20
        RVTF1to4.Name = "RVTF1to4"
        RVTF1to4.Size = New System.Drawing.Size(71, 22)
        RVTF1to4.TabIndex = 10014
        RVTF1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVTM1to4
        '
        RVTM1to4.Anchor = AnchorStyles.None
        RVTM1to4.Location = New System.Drawing.Point(758, 186)
        RVTM1to4.Margin = New System.Windows.Forms.Padding(4)
        RVTM1to4.MaxLength = 20
        RVTM1to4.Name = "RVTM1to4"
        RVTM1to4.Size = New System.Drawing.Size(71, 22)
        RVTM1to4.TabIndex = 10013
        RVTM1to4.TextAlign = HorizontalAlignment.Center
        '
        'RTVS1to4_Total
        '
        RTVS1to4_Total.Anchor = AnchorStyles.None
        RTVS1to4_Total.BackColor = SystemColors.Info
        RTVS1to4_Total.Enabled = False
        RTVS1to4_Total.Location = New System.Drawing.Point(659, 186)
        RTVS1to4_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS1to4_Total.MaxLength = 20
        RTVS1to4_Total.Name = "RTVS1to4_Total"
        RTVS1to4_Total.Size = New System.Drawing.Size(71, 22)
        RTVS1to4_Total.TabIndex = 3929
        RTVS1to4_Total.TabStop = False
        RTVS1to4_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVS1to4
        '
        TVS1to4.Anchor = AnchorStyles.None
        TVS1to4.BackColor = SystemColors.Info
        TVS1to4.Enabled = False
        TVS1to4.Location = New System.Drawing.Point(577, 186)
        TVS1to4.Margin = New System.Windows.Forms.Padding(4)
        TVS1to4.MaxLength = 20
        TVS1to4.Name = "TVS1to4"
        TVS1to4.Size = New System.Drawing.Size(71, 22)
        TVS1to4.TabIndex = 3928
        TVS1to4.TabStop = False
        TVS1to4.TextAlign = HorizontalAlignment.Center
        '
        'TVSF1to4
        '
        TVSF1to4.Anchor = AnchorStyles.None
        TVSF1to4.Location = New System.Drawing.Point(495, 186)
        TVSF1to4.Margin = New System.Windows.Forms.Padding(4)
        TVSF1to4.MaxLength = 20
        TVSF1to4.Name = "TVSF1to4"
        TVSF1to4.Size = New System.Drawing.Size(71, 22)
        TVSF1to4.TabIndex = 10012
        TVSF1to4.TextAlign = HorizontalAlignment.Center
        '
        'TVSM1to4
        '
        TVSM1to4.Anchor = AnchorStyles.None
        TVSM1to4.Location = New System.Drawing.Point(413, 186)
        TVSM1to4.Margin = New System.Windows.Forms.Padding(4)
        TVSM1to4.MaxLength = 20
        TVSM1to4.Name = "TVSM1to4"
        TVSM1to4.Size = New System.Drawing.Size(71, 22)
        TVSM1to4.TabIndex = 10011
        TVSM1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVS1to4
        '
        RVS1to4.Anchor = AnchorStyles.None
        RVS1to4.BackColor = SystemColors.Info
        RVS1to4.Enabled = False
        RVS1to4.Location = New System.Drawing.Point(331, 186)
        RVS1to4.Margin = New System.Windows.Forms.Padding(4)
        RVS1to4.MaxLength = 20
        RVS1to4.Name = "RVS1to4"
        RVS1to4.Size = New System.Drawing.Size(71, 22)
        RVS1to4.TabIndex = 100111
        RVS1to4.TabStop = False
        RVS1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVSF1to4
        '
        RVSF1to4.Anchor = AnchorStyles.None
        RVSF1to4.Location = New System.Drawing.Point(249, 186)
        RVSF1to4.Margin = New System.Windows.Forms.Padding(4)
        RVSF1to4.MaxLength = 20
        RVSF1to4.Name = "RVSF1to4"
        RVSF1to4.Size = New System.Drawing.Size(71, 22)
        RVSF1to4.TabIndex = 10010
        RVSF1to4.TextAlign = HorizontalAlignment.Center
        '
        'RVSM1to4
        '
        RVSM1to4.Anchor = AnchorStyles.None
        RVSM1to4.Location = New System.Drawing.Point(167, 186)
        RVSM1to4.Margin = New System.Windows.Forms.Padding(4)
        RVSM1to4.MaxLength = 20
        RVSM1to4.Name = "RVSM1to4"
        RVSM1to4.Size = New System.Drawing.Size(71, 22)
        RVSM1to4.TabIndex = 10009
        RVSM1to4.TextAlign = HorizontalAlignment.Center
        '
        'SuppressedLT1
        '
        SuppressedLT1.Anchor = AnchorStyles.None
        SuppressedLT1.BackColor = SystemColors.Info
        SuppressedLT1.Enabled = False
        SuppressedLT1.Location = New System.Drawing.Point(1374, 148)
        SuppressedLT1.Margin = New System.Windows.Forms.Padding(4)
        SuppressedLT1.MaxLength = 20
        SuppressedLT1.Name = "SuppressedLT1"
        SuppressedLT1.Size = New System.Drawing.Size(71, 22)
        SuppressedLT1.TabIndex = 3922
        SuppressedLT1.TabStop = False
        SuppressedLT1.TextAlign = HorizontalAlignment.Center
        '
        'RTVTLT1_Total
        '
        RTVTLT1_Total.Anchor = AnchorStyles.None
        RTVTLT1_Total.BackColor = SystemColors.Info
        RTVTLT1_Total.Enabled = False
        RTVTLT1_Total.Location = New System.Drawing.Point(1250, 148)
        RTVTLT1_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVTLT1_Total.MaxLength = 20
        RTVTLT1_Total.Name = "RTVTLT1_Total"
        RTVTLT1_Total.Size = New System.Drawing.Size(71, 22)
        RTVTLT1_Total.TabIndex = 3921
        RTVTLT1_Total.TabStop = False
        RTVTLT1_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVTLT1
        '
        TVTLT1.Anchor = AnchorStyles.None
        TVTLT1.BackColor = SystemColors.Info
        TVTLT1.Enabled = False
        TVTLT1.Location = New System.Drawing.Point(1168, 148)
        TVTLT1.Margin = New System.Windows.Forms.Padding(4)
        TVTLT1.MaxLength = 20
        TVTLT1.Name = "TVTLT1"
        TVTLT1.Size = New System.Drawing.Size(71, 22)
        TVTLT1.TabIndex = 3920
        TVTLT1.TabStop = False
        TVTLT1.TextAlign = HorizontalAlignment.Center
        '
        'TVTFLT1
        '
        TVTFLT1.Anchor = AnchorStyles.None
        TVTFLT1.Location = New System.Drawing.Point(1086, 148)
        TVTFLT1.Margin = New System.Windows.Forms.Padding(4)
        TVTFLT1.MaxLength = 20
        TVTFLT1.Name = "TVTFLT1"
        TVTFLT1.Size = New System.Drawing.Size(71, 22)
        TVTFLT1.TabIndex = 10008
        TVTFLT1.TextAlign = HorizontalAlignment.Center
        '
        'TVTMLT1
        '
        TVTMLT1.Anchor = AnchorStyles.None
        TVTMLT1.Location = New System.Drawing.Point(1004, 148)
        TVTMLT1.Margin = New System.Windows.Forms.Padding(4)
        TVTMLT1.MaxLength = 20
        TVTMLT1.Name = "TVTMLT1"
        TVTMLT1.Size = New System.Drawing.Size(71, 22)
        TVTMLT1.TabIndex = 10007
        TVTMLT1.TextAlign = HorizontalAlignment.Center
        '
        'RVTLT1
        '
        RVTLT1.Anchor = AnchorStyles.None
        RVTLT1.BackColor = SystemColors.Info
        RVTLT1.Enabled = False
        RVTLT1.Location = New System.Drawing.Point(922, 148)
        RVTLT1.Margin = New System.Windows.Forms.Padding(4)
        RVTLT1.MaxLength = 20
        RVTLT1.Name = "RVTLT1"
        RVTLT1.Size = New System.Drawing.Size(71, 22)
        RVTLT1.TabIndex = 3917
        RVTLT1.TabStop = False
        RVTLT1.TextAlign = HorizontalAlignment.Center
        '
        'RVTFLT1
        '
        RVTFLT1.Anchor = AnchorStyles.None
        RVTFLT1.Location = New System.Drawing.Point(840, 148)
        RVTFLT1.Margin = New System.Windows.Forms.Padding(4)
        RVTFLT1.MaxLength = 20
        RVTFLT1.Name = "RVTFLT1"
        RVTFLT1.Size = New System.Drawing.Size(71, 22)
        RVTFLT1.TabIndex = 10006
        RVTFLT1.TextAlign = HorizontalAlignment.Center
        '
        'RVTMLT1
        '
        RVTMLT1.Anchor = AnchorStyles.None
        RVTMLT1.Location = New System.Drawing.Point(758, 148)
        RVTMLT1.Margin = New System.Windows.Forms.Padding(4)
        RVTMLT1.MaxLength = 20
        RVTMLT1.Name = "RVTMLT1"
        RVTMLT1.Size = New System.Drawing.Size(71, 22)
        RVTMLT1.TabIndex = 10005
        RVTMLT1.TextAlign = HorizontalAlignment.Center
        '
        'RTVSLT1_Total
        '
        RTVSLT1_Total.Anchor = AnchorStyles.None
        RTVSLT1_Total.BackColor = SystemColors.Info
        RTVSLT1_Total.Enabled = False
        RTVSLT1_Total.Location = New System.Drawing.Point(659, 148)
        RTVSLT1_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVSLT1_Total.MaxLength = 20
        RTVSLT1_Total.Name = "RTVSLT1_Total"
        RTVSLT1_Total.Size = New System.Drawing.Size(71, 22)
        RTVSLT1_Total.TabIndex = 3914
        RTVSLT1_Total.TabStop = False
        RTVSLT1_Total.TextAlign = HorizontalAlignment.Center
        '
        'TVSLT1
        '
        TVSLT1.Anchor = AnchorStyles.None
        TVSLT1.BackColor = SystemColors.Info
        TVSLT1.Enabled = False
        TVSLT1.Location = New System.Drawing.Point(577, 148)
        TVSLT1.Margin = New System.Windows.Forms.Padding(4)
        TVSLT1.MaxLength = 20
        TVSLT1.Name = "TVSLT1"
        TVSLT1.Size = New System.Drawing.Size(71, 22)
        TVSLT1.TabIndex = 3913
        TVSLT1.TabStop = False
        TVSLT1.TextAlign = HorizontalAlignment.Center
        '
        'TVSFLT1
        '
        TVSFLT1.Anchor = AnchorStyles.None
        TVSFLT1.Location = New System.Drawing.Point(495, 148)
        TVSFLT1.Margin = New System.Windows.Forms.Padding(4)
        TVSFLT1.MaxLength = 20
        TVSFLT1.Name = "TVSFLT1"
        TVSFLT1.Size = New System.Drawing.Size(71, 22)
        TVSFLT1.TabIndex = 10004
        TVSFLT1.TextAlign = HorizontalAlignment.Center
        '
        'TVSMLT1
        '
        TVSMLT1.Anchor = AnchorStyles.None
        TVSMLT1.Location = New System.Drawing.Point(413, 148)
        TVSMLT1.Margin = New System.Windows.Forms.Padding(4)

    End Sub

End Class
