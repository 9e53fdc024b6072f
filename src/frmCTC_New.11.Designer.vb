Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
    Me.F10to14N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F10to14N_11.Name = "F10to14N_11"
    Me.F10to14N_11.Size = New System.Drawing.Size(59, 23)
    Me.F10to14N_11.TabIndex = 7012
    Me.F10to14N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M25to49N_11
    '
    Me.M25to49N_11.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M25to49N_11.Location = New System.Drawing.Point(1051, 122)
    Me.M25to49N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M25to49N_11.Name = "M25to49N_11"
    Me.M25to49N_11.Size = New System.Drawing.Size(59, 23)
    Me.M25to49N_11.TabIndex = 7007
    Me.M25to49N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M20to24N_11
    '
    Me.M20to24N_11.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M20to24N_11.Location = New System.Drawing.Point(982, 122)
    Me.M20to24N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M20to24N_11.Name = "M20to24N_11"
    Me.M20to24N_11.Size = New System.Drawing.Size(59, 23)
    Me.M20to24N_11.TabIndex = 7006
    Me.M20to24N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M15to19N_11
    '
    Me.M15to19N_11.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M15to19N_11.Location = New System.Drawing.Point(913, 122)
    Me.M15to19N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M15to19N_11.Name = "M15to19N_11"
    Me.M15to19N_11.Size = New System.Drawing.Size(59, 23)
    Me.M15to19N_11.TabIndex = 7005
    Me.M15to19N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M10to14N_11
    '
    Me.M10to14N_11.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M10to14N_11.Location = New System.Drawing.Point(844, 122)
    Me.M10to14N_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M10to14N_11.Name = "M10to14N_11"
    Me.M10to14N_11.Size = New System.Drawing.Size(59, 23)
    Me.M10to14N_11.TabIndex = 7004
    Me.M10to14N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'BFeedN_14
    '
    Me.BFeedN_14.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_14.Location = New System.Drawing.Point(1882, 272)
    Me.BFeedN_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_14.Name = "BFeedN_14"
    Me.BFeedN_14.ReadOnly = True
    Me.BFeedN_14.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_14.TabIndex = 6052
    Me.BFeedN_14.TabStop = False
    Me.BFeedN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_14.Visible = false
    '
    'BFeedN_15
    '
    Me.BFeedN_15.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_15.Location = New System.Drawing.Point(1882, 322)
    Me.BFeedN_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_15.Name = "BFeedN_15"
    Me.BFeedN_15.ReadOnly = True
    Me.BFeedN_15.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_15.TabIndex = 6065
    Me.BFeedN_15.TabStop = False
    Me.BFeedN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_15.Visible = false
    '
    'BFeedN_16
    '
    Me.BFeedN_16.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_16.Location = New System.Drawing.Point(1882, 372)
    Me.BFeedN_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_16.Name = "BFeedN_16"
    Me.BFeedN_16.ReadOnly = True
    Me.BFeedN_16.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_16.TabIndex = 6078
    Me.BFeedN_16.TabStop = False
    Me.BFeedN_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_16.Visible = false
    '
    'BFeedN_111
    '
    Me.BFeedN_111.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_111.Location = New System.Drawing.Point(1882, 422)
    Me.BFeedN_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_111.Name = "BFeedN_111"
    Me.BFeedN_111.ReadOnly = True
    Me.BFeedN_111.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_111.TabIndex = 6091
    Me.BFeedN_111.TabStop = False
    Me.BFeedN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_111.Visible = false
    '
    'BFeedN_17
    '
    Me.BFeedN_17.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_17.Location = New System.Drawing.Point(1882, 472)
    Me.BFeedN_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_17.Name = "BFeedN_17"
    Me.BFeedN_17.ReadOnly = True
    Me.BFeedN_17.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_17.TabIndex = 6104
    Me.BFeedN_17.TabStop = False
    Me.BFeedN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_17.Visible = false
    '
    'BFeedN_18
    '
    Me.BFeedN_18.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_18.Location = New System.Drawing.Point(1882, 522)
    Me.BFeedN_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_18.Name = "BFeedN_18"
    Me.BFeedN_18.ReadOnly = True
    Me.BFeedN_18.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_18.TabIndex = 6117
    Me.BFeedN_18.TabStop = False
    Me.BFeedN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_18.Visible = false
    '
    'BFeedN_19
    '
    Me.BFeedN_19.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_19.Location = New System.Drawing.Point(1882, 572)
    Me.BFeedN_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_19.Name = "BFeedN_19"
    Me.BFeedN_19.ReadOnly = True
    Me.BFeedN_19.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_19.TabIndex = 6130
    Me.BFeedN_19.TabStop = False
    Me.BFeedN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_19.Visible = false
    '
    'BFeedN_110
    '
    Me.BFeedN_110.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_110.Location = New System.Drawing.Point(1882, 622)
    Me.BFeedN_110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_110.Name = "BFeedN_110"
    Me.BFeedN_110.ReadOnly = True
    Me.BFeedN_110.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_110.TabIndex = 6143
    Me.BFeedN_110.TabStop = False
    Me.BFeedN_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_110.Visible = false
    '
    'BFeedN_21
    '
    Me.BFeedN_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_21.Location = New System.Drawing.Point(1882, 824)
    Me.BFeedN_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_21.Name = "BFeedN_21"
    Me.BFeedN_21.ReadOnly = True
    Me.BFeedN_21.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_21.TabIndex = 7189
    Me.BFeedN_21.TabStop = False
    Me.BFeedN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_21.Visible = false
    '
    'BFeedN_23
    '
    Me.BFeedN_23.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.BFeedN_23.Location = New System.Drawing.Point(1882, 924)
    Me.BFeedN_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_23.Name = "BFeedN_23"
    Me.BFeedN_23.ReadOnly = True
    Me.BFeedN_23.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_23.TabIndex = 6183
    Me.BFeedN_23.TabStop = False
    Me.BFeedN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_23.Visible = false
    '
    'BFeedN_210
    '
    Me.BFeedN_210.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_210.Location = New System.Drawing.Point(1882, 974)
    Me.BFeedN_210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_210.Name = "BFeedN_210"
    Me.BFeedN_210.ReadOnly = True
    Me.BFeedN_210.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_210.TabIndex = 7225
    Me.BFeedN_210.TabStop = False
    Me.BFeedN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_210.Visible = false
    '
    'BFeedN_211
    '
    Me.BFeedN_211.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BFeedN_211.Location = New System.Drawing.Point(1882, 1024)
    Me.BFeedN_211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BFeedN_211.Name = "BFeedN_211"
    Me.BFeedN_211.ReadOnly = True
    Me.BFeedN_211.Size = New System.Drawing.Size(57, 23)
    Me.BFeedN_211.TabIndex = 7243
    Me.BFeedN_211.TabStop = False
    Me.BFeedN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.BFeedN_211.Visible = false
    '
    'Label28
    '
    Me.Label28.AutoSize = True
    Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label28.Location = New System.Drawing.Point(1, 736)
    Me.Label28.Margin = New System.Windows.Forms.Padding(0)
    Me.Label28.Name = "Label28"
    Me.TableLayoutPanel3.SetRowSpan(Me.Label28, 2)
    Me.Label28.Size = New System.Drawing.Size(493, 74)
    Me.Label28.TabIndex = 294
    '
    'Label77
    '
    Me.Label77.AutoSize = True
    Me.Label77.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!)
    Me.Label77.Location = New System.Drawing.Point(1, 1440)
    Me.Label77.Margin = New System.Windows.Forms.Padding(0)
    Me.Label77.Name = "Label77"
    Me.Label77.Size = New System.Drawing.Size(493, 49)
    Me.Label77.TabIndex = 134
    Me.Label77.Text = "Total"
    Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Total_30
    '
    Me.Total_30.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Total_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.Total_30.Location = New System.Drawing.Point(500, 1453)
    Me.Total_30.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Total_30.Name = "Total_30"
    Me.Total_30.ReadOnly = True
    Me.Total_30.Size = New System.Drawing.Size(57, 23)
    Me.Total_30.TabIndex = 6253
    Me.Total_30.TabStop = False
    Me.Total_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label30
    '
    Me.Label30.AutoSize = True
    Me.Label30.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TableLayoutPanel3.SetColumnSpan(Me.Label30, 20)
    Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label30.Location = New System.Drawing.Point(564, 1240)
    Me.Label30.Margin = New System.Windows.Forms.Padding(0)
    Me.Label30.Name = "Label30"
    Me.TableLayoutPanel3.SetRowSpan(Me.Label30, 5)
    Me.Label30.Size = New System.Drawing.Size(1382, 249)
    Me.Label30.TabIndex = 295
    '
    'Label130
    '
    Me.Label130.AutoSize = True
    Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label130.ForeColor = System.Drawing.Color.Blue
    Me.Label130.Location = New System.Drawing.Point(844, 59)
    Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label130.Name = "Label130"
    Me.Label130.Size = New System.Drawing.Size(60, 49)
    Me.Label130.TabIndex = 6254
    Me.Label130.Text = "10-14 years"
    Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label131
    '
    Me.Label131.AutoSize = True
    Me.Label131.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label131.ForeColor = System.Drawing.Color.Blue
    Me.Label131.Location = New System.Drawing.Point(913, 59)
    Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label131.Name = "Label131"
    Me.Label131.Size = New System.Drawing.Size(60, 49)
    Me.Label131.TabIndex = 6255
    Me.Label131.Text = "15-19 years"
    Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label132
    '
    Me.Label132.AutoSize = True
    Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label132.ForeColor = System.Drawing.Color.Blue
    Me.Label132.Location = New System.Drawing.Point(982, 59)
    Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label132.Name = "Label132"
    Me.Label132.Size = New System.Drawing.Size(60, 49)
    Me.Label132.TabIndex = 6256
    Me.Label132.Text = "20-24 years"
    Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label133
    '
    Me.Label133.AutoSize = True
    Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label133.ForeColor = System.Drawing.Color.Blue
    Me.Label133.Location = New System.Drawing.Point(1051, 59)
    Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label133.Name = "Label133"
    Me.Label133.Size = New System.Drawing.Size(60, 49)
    Me.Label133.TabIndex = 6257
    Me.Label133.Text = "25-49 years"
    Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label134
    '
    Me.Label134.AutoSize = True
    Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label134.ForeColor = System.Drawing.Color.Blue
    Me.Label134.Location = New System.Drawing.Point(1465, 59)
    Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label134.Name = "Label134"
    Me.Label134.Size = New System.Drawing.Size(60, 49)
    Me.Label134.TabIndex = 6258
    Me.Label134.Text = "10-14 years"
    Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label135
    '
    Me.Label135.AutoSize = True
    Me.Label135.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label135.ForeColor = System.Drawing.Color.Blue
    Me.Label135.Location = New System.Drawing.Point(1534, 59)
    Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label135.Name = "Label135"
    Me.Label135.Size = New System.Drawing.Size(60, 49)
    Me.Label135.TabIndex = 6259
    Me.Label135.Text = "15-19 years"
    Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label136
    '
    Me.Label136.AutoSize = True
    Me.Label136.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label136.ForeColor = System.Drawing.Color.Blue
    Me.Label136.Location = New System.Drawing.Point(1603, 59)
    Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label136.Name = "Label136"
    Me.Label136.Size = New System.Drawing.Size(60, 49)
    Me.Label136.TabIndex = 6260
    Me.Label136.Text = "20-24 years"
    Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label137
    '
    Me.Label137.AutoSize = True
    Me.Label137.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label137.ForeColor = System.Drawing.Color.Blue
    Me.Label137.Location = New System.Drawing.Point(1672, 59)
    Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label137.Name = "Label137"
    Me.Label137.Size = New System.Drawing.Size(60, 49)
    Me.Label137.TabIndex = 6261
    Me.Label137.Text = "25-49 years"
    Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'M10to14N_23
    '
    Me.M10to14N_23.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M10to14N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.M10to14N_23.Location = New System.Drawing.Point(844, 924)
    Me.M10to14N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M10to14N_23.Name = "M10to14N_23"
    Me.M10to14N_23.ReadOnly = True
    Me.M10to14N_23.Size = New System.Drawing.Size(59, 23)
    Me.M10to14N_23.TabIndex = 6367
    Me.M10to14N_23.TabStop = False
    Me.M10to14N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M15to19N_23
    '
    Me.M15to19N_23.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M15to19N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.M15to19N_23.Location = New System.Drawing.Point(913, 924)
    Me.M15to19N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M15to19N_23.Name = "M15to19N_23"
    Me.M15to19N_23.ReadOnly = True
    Me.M15to19N_23.Size = New System.Drawing.Size(59, 23)
    Me.M15to19N_23.TabIndex = 6368
    Me.M15to19N_23.TabStop = False
    Me.M15to19N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M20to24N_23
    '
    Me.M20to24N_23.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M20to24N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.M20to24N_23.Location = New System.Drawing.Point(982, 924)
    Me.M20to24N_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M20to24N_23.Name = "M20to24N_23"
    Me.M20to24N_23.ReadOnly = True
    Me.M20to24N_23.Size = New System.Drawing.Size(59, 23)
    Me.M20to24N_23.TabIndex = 6369
    Me.M20to24N_23.TabStop = False
    Me.M20to24N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M10to14N_22
    '
    Me.M10to14N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M10to14N_22.Location = New System.Drawing.Point(844, 874)
    Me.M10to14N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M10to14N_22.Name = "M10to14N_22"
    Me.M10to14N_22.Size = New System.Drawing.Size(59, 23)
    Me.M10to14N_22.TabIndex = 7193
    Me.M10to14N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M15to19N_22
    '
    Me.M15to19N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M15to19N_22.Location = New System.Drawing.Point(913, 874)
    Me.M15to19N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M15to19N_22.Name = "M15to19N_22"
    Me.M15to19N_22.Size = New System.Drawing.Size(59, 23)
    Me.M15to19N_22.TabIndex = 7194
    Me.M15to19N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M20to24N_22
    '
    Me.M20to24N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M20to24N_22.Location = New System.Drawing.Point(982, 874)
    Me.M20to24N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M20to24N_22.Name = "M20to24N_22"
    Me.M20to24N_22.Size = New System.Drawing.Size(59, 23)
    Me.M20to24N_22.TabIndex = 7195
    Me.M20to24N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M25to49N_22
    '
    Me.M25to49N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M25to49N_22.Location = New System.Drawing.Point(1051, 874)
    Me.M25to49N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M25to49N_22.Name = "M25to49N_22"
    Me.M25to49N_22.Size = New System.Drawing.Size(59, 23)
    Me.M25to49N_22.TabIndex = 7196
    Me.M25to49N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F10to14N_22
    '
    Me.F10to14N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F10to14N_22.Location = New System.Drawing.Point(1465, 874)
    Me.F10to14N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F10to14N_22.Name = "F10to14N_22"
    Me.F10to14N_22.Size = New System.Drawing.Size(59, 23)
    Me.F10to14N_22.TabIndex = 7201
    Me.F10to14N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F15to19N_22
    '
    Me.F15to19N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F15to19N_22.Location = New System.Drawing.Point(1534, 874)
    Me.F15to19N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F15to19N_22.Name = "F15to19N_22"
    Me.F15to19N_22.Size = New System.Drawing.Size(59, 23)
    Me.F15to19N_22.TabIndex = 7202
    Me.F15to19N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F20to24N_22
    '
    Me.F20to24N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F20to24N_22.Location = New System.Drawing.Point(1603, 874)
    Me.F20to24N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F20to24N_22.Name = "F20to24N_22"
    Me.F20to24N_22.Size = New System.Drawing.Size(59, 23)
    Me.F20to24N_22.TabIndex = 7203
    Me.F20to24N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F25to49N_22
    '
    Me.F25to49N_22.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F25to49N_22.Location = New System.Drawing.Point(1672, 874)
    Me.F25to49N_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F25to49N_22.Name = "F25to49N_22"
    Me.F25to49N_22.Size = New System.Drawing.Size(59, 23)
    Me.F25to49N_22.TabIndex = 7204
    Me.F25to49N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F25to49N_21
    '
    Me.F25to49N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F25to49N_21.Location = New System.Drawing.Point(1672, 824)
    Me.F25to49N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F25to49N_21.Name = "F25to49N_21"
    Me.F25to49N_21.Size = New System.Drawing.Size(59, 23)
    Me.F25to49N_21.TabIndex = 7186
    Me.F25to49N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F20to24N_21
    '
    Me.F20to24N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F20to24N_21.Location = New System.Drawing.Point(1603, 824)
    Me.F20to24N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F20to24N_21.Name = "F20to24N_21"
    Me.F20to24N_21.Size = New System.Drawing.Size(59, 23)
    Me.F20to24N_21.TabIndex = 7185
    Me.F20to24N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F15to19N_21
    '
    Me.F15to19N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F15to19N_21.Location = New System.Drawing.Point(1534, 824)
    Me.F15to19N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F15to19N_21.Name = "F15to19N_21"
    Me.F15to19N_21.Size = New System.Drawing.Size(59, 23)
    Me.F15to19N_21.TabIndex = 7184
    Me.F15to19N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F10to14N_21
    '
    Me.F10to14N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F10to14N_21.Location = New System.Drawing.Point(1465, 824)
    Me.F10to14N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F10to14N_21.Name = "F10to14N_21"
    Me.F10to14N_21.Size = New System.Drawing.Size(59, 23)
    Me.F10to14N_21.TabIndex = 7183
    Me.F10to14N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M25to49N_21
    '
    Me.M25to49N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M25to49N_21.Location = New System.Drawing.Point(1051, 824)
    Me.M25to49N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M25to49N_21.Name = "M25to49N_21"
    Me.M25to49N_21.Size = New System.Drawing.Size(59, 23)
    Me.M25to49N_21.TabIndex = 7178
    Me.M25to49N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M20to24N_21
    '
    Me.M20to24N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M20to24N_21.Location = New System.Drawing.Point(982, 824)
    Me.M20to24N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M20to24N_21.Name = "M20to24N_21"
    Me.M20to24N_21.Size = New System.Drawing.Size(59, 23)
    Me.M20to24N_21.TabIndex = 7177
    Me.M20to24N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M15to19N_21
    '
    Me.M15to19N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M15to19N_21.Location = New System.Drawing.Point(913, 824)
    Me.M15to19N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M15to19N_21.Name = "M15to19N_21"
    Me.M15to19N_21.Size = New System.Drawing.Size(59, 23)
    Me.M15to19N_21.TabIndex = 7176
    Me.M15to19N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M10to14N_21
    '
    Me.M10to14N_21.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M10to14N_21.Location = New System.Drawing.Point(844, 824)
    Me.M10to14N_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M10to14N_21.Name = "M10to14N_21"
    Me.M10to14N_21.Size = New System.Drawing.Size(59, 23)
    Me.M10to14N_21.TabIndex = 7175
    Me.M10to14N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'SAPR
    '
    Me.SAPR.Controls.Add(Me.LabelComments)
    Me.SAPR.Controls.Add(Me.TabControl2)
    Me.SAPR.Location = New System.Drawing.Point(4, 28)
    Me.SAPR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.SAPR.Name = "SAPR"
    Me.SAPR.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.SAPR.Size = New System.Drawing.Size(1973, 1519)
    Me.SAPR.TabIndex = 5
    Me.SAPR.Text = "SAPR/APR"
    Me.SAPR.UseVisualStyleBackColor = True
    '
    'LabelComments
    '
    Me.LabelComments.AutoSize = True
    Me.LabelComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelComments.ForeColor = System.Drawing.Color.Red
    Me.LabelComments.Location = New System.Drawing.Point(143, 6)
    Me.LabelComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.LabelComments.Name = "LabelComments"
    Me.LabelComments.Size = New System.Drawing.Size(150, 20)
    Me.LabelComments.TabIndex = 25
    Me.LabelComments.Text = "Reporting Period"
    '
    'TabControl2
    '
    Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
    Me.TabControl2.Controls.Add(Me.Retention)
    Me.TabControl2.Controls.Add(Me.Care)
    Me.TabControl2.Location = New System.Drawing.Point(-5, 4)
    Me.TabControl2.Margin = New System.Windows.Forms.Padding(0)
    Me.TabControl2.Name = "TabControl2"
    Me.TabControl2.SelectedIndex = 0
    Me.TabControl2.Size = New System.Drawing.Size(1413, 1526)
    Me.TabControl2.TabIndex = 24
    '
    'Retention
    '
    Me.Retention.AutoScroll = True
    Me.Retention.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.Retention.Controls.Add(Me.TableLayoutPanel18)
    Me.Retention.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Retention.Location = New System.Drawing.Point(4, 28)
    Me.Retention.Margin = New System.Windows.Forms.Padding(0)
    Me.Retention.Name = "Retention"
    Me.Retention.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Retention.Size = New System.Drawing.Size(1405, 1494)
    Me.Retention.TabIndex = 4
    Me.Retention.Text = "Retention"
    '
    'TableLayoutPanel18
    '
    Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
    Me.TableLayoutPanel18.ColumnCount = 11
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 533!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84!))
    Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89!))
    Me.TableLayoutPanel18.Controls.Add(Me.BreastFeed, 10, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.Pregnant, 9, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.F20Plus, 8, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.F15to19, 7, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.F5to14, 6, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.FLT5, 5, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.M20Plus, 4, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.M15to19, 3, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.M5to14, 2, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.MLT5, 1, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.Label152, 5, 0)
    Me.TableLayoutPanel18.Controls.Add(Me.Label153, 8, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label154, 1, 0)
    Me.TableLayoutPanel18.Controls.Add(Me.Label155, 1, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label156, 2, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label157, 3, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label158, 4, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label159, 5, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label160, 6, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label161, 7, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label162, 9, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label163, 10, 1)
    Me.TableLayoutPanel18.Controls.Add(Me.Label164, 0, 4)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_MLT5, 1, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_MLT5, 1, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_M5to14, 2, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_M5to14, 2, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_M15to19, 3, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_M15to19, 3, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_M20Plus, 4, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_M20Plus, 4, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_FLT5, 5, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_FLT5, 5, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_F5to14, 6, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_F5to14, 6, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_F15to19, 7, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_F15to19, 7, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_F20Plus, 8, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_F20Plus, 8, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_Pregnant, 9, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_Pregnant, 9, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Den_BreastFeed, 10, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Num_BreastFeed, 10, 2)
    Me.TableLayoutPanel18.Controls.Add(Me.Label165, 0, 3)
    Me.TableLayoutPanel18.Controls.Add(Me.Label166, 0, 2)
    Me.TableLayoutPanel18.Location = New System.Drawing.Point(3, 7)
    Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
    Me.TableLayoutPanel18.RowCount = 5
    Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37!))
    Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43!))
    Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43!))
    Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43!))
    Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43!))
    Me.TableLayoutPanel18.Size = New System.Drawing.Size(1373, 224)
    Me.TableLayoutPanel18.TabIndex = 1
    '
    'BreastFeed
    '
    Me.BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BreastFeed.BackColor = System.Drawing.SystemColors.Info
    Me.BreastFeed.Enabled = false
    Me.BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BreastFeed.Location = New System.Drawing.Point(1289, 186)
    Me.BreastFeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.BreastFeed.Name = "BreastFeed"
    Me.BreastFeed.ReadOnly = True
    Me.BreastFeed.Size = New System.Drawing.Size(71, 26)
    Me.BreastFeed.TabIndex = 9530
    Me.BreastFeed.TabStop = False
    Me.BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Pregnant
    '
    Me.Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Pregnant.BackColor = System.Drawing.SystemColors.Info
    Me.Pregnant.Enabled = false
    Me.Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Pregnant.Location = New System.Drawing.Point(1199, 186)
    Me.Pregnant.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Pregnant.Name = "Pregnant"
    Me.Pregnant.ReadOnly = True
    Me.Pregnant.Size = New System.Drawing.Size(71, 26)
    Me.Pregnant.TabIndex = 9529
    Me.Pregnant.TabStop = False
    Me.Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F20Plus
    '
    Me.F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F20Plus.BackColor = System.Drawing.SystemColors.Info
    Me.F20Plus.Enabled = false
    Me.F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.F20Plus.Location = New System.Drawing.Point(1115, 186)
    Me.F20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F20Plus.Name = "F20Plus"
    Me.F20Plus.ReadOnly = True
    Me.F20Plus.Size = New System.Drawing.Size(71, 26)
    Me.F20Plus.TabIndex = 9528
    Me.F20Plus.TabStop = False
    Me.F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F15to19
    '
    Me.F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F15to19.BackColor = System.Drawing.SystemColors.Info
    Me.F15to19.Enabled = false
    Me.F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.F15to19.Location = New System.Drawing.Point(1033, 186)
    Me.F15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F15to19.Name = "F15to19"
    Me.F15to19.ReadOnly = True
    Me.F15to19.Size = New System.Drawing.Size(71, 26)
    Me.F15to19.TabIndex = 9527
    Me.F15to19.TabStop = False
    Me.F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'F5to14
    '
    Me.F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.F5to14.BackColor = System.Drawing.SystemColors.Info
    Me.F5to14.Enabled = false
    Me.F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.F5to14.Location = New System.Drawing.Point(951, 186)
    Me.F5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.F5to14.Name = "F5to14"
    Me.F5to14.ReadOnly = True
    Me.F5to14.Size = New System.Drawing.Size(71, 26)
    Me.F5to14.TabIndex = 9526
    Me.F5to14.TabStop = False
    Me.F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'FLT5
    '
    Me.FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.FLT5.BackColor = System.Drawing.SystemColors.Info
    Me.FLT5.Enabled = false
    Me.FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FLT5.Location = New System.Drawing.Point(869, 186)
    Me.FLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.FLT5.Name = "FLT5"
    Me.FLT5.ReadOnly = True
    Me.FLT5.Size = New System.Drawing.Size(71, 26)
    Me.FLT5.TabIndex = 9525
    Me.FLT5.TabStop = False
    Me.FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M20Plus
    '
    Me.M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M20Plus.BackColor = System.Drawing.SystemColors.Info
    Me.M20Plus.Enabled = false
    Me.M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.M20Plus.Location = New System.Drawing.Point(787, 186)
    Me.M20Plus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M20Plus.Name = "M20Plus"
    Me.M20Plus.ReadOnly = True
    Me.M20Plus.Size = New System.Drawing.Size(71, 26)
    Me.M20Plus.TabIndex = 9524
    Me.M20Plus.TabStop = False
    Me.M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M15to19
    '
    Me.M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M15to19.BackColor = System.Drawing.SystemColors.Info
    Me.M15to19.Enabled = false
    Me.M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.M15to19.Location = New System.Drawing.Point(705, 186)
    Me.M15to19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M15to19.Name = "M15to19"
    Me.M15to19.ReadOnly = True
    Me.M15to19.Size = New System.Drawing.Size(71, 26)
    Me.M15to19.TabIndex = 9523
    Me.M15to19.TabStop = False
    Me.M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'M5to14
    '
    Me.M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.M5to14.BackColor = System.Drawing.SystemColors.Info
    Me.M5to14.Enabled = false
    Me.M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.M5to14.Location = New System.Drawing.Point(623, 186)
    Me.M5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.M5to14.Name = "M5to14"
    Me.M5to14.ReadOnly = True
    Me.M5to14.Size = New System.Drawing.Size(71, 26)
    Me.M5to14.TabIndex = 9522
    Me.M5to14.TabStop = False
    Me.M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'MLT5
    '
    Me.MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.MLT5.BackColor = System.Drawing.SystemColors.Info
    Me.MLT5.Enabled = false
    Me.MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MLT5.Location = New System.Drawing.Point(541, 186)
    Me.MLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.MLT5.Name = "MLT5"
    Me.MLT5.ReadOnly = True
    Me.MLT5.Size = New System.Drawing.Size(71, 26)
    Me.MLT5.TabIndex = 9521
    Me.MLT5.TabStop = False
    Me.MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label152
    '
    Me.Label152.AutoSize = True
    Me.Label152.BackColor = System.Drawing.Color.Silver
    Me.TableLayoutPanel18.SetColumnSpan(Me.Label152, 6)
    Me.Label152.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label152.Location = New System.Drawing.Point(865, 2)
    Me.Label152.Margin = New System.Windows.Forms.Padding(0)
    Me.Label152.Name = "Label152"
    Me.Label152.Size = New System.Drawing.Size(506, 37)
    Me.Label152.TabIndex = 19
    Me.Label152.Text = "Female"
    Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label153
    '
    Me.Label153.AutoSize = True
    Me.Label153.BackColor = System.Drawing.Color.Transparent
    Me.Label153.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label153.Location = New System.Drawing.Point(1115, 41)
    Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label153.Name = "Label153"
    Me.Label153.Size = New System.Drawing.Size(72, 43)
    Me.Label153.TabIndex = 3
    Me.Label153.Text = "20+ years"
    Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label154
    '
    Me.Label154.AutoSize = True
    Me.Label154.BackColor = System.Drawing.Color.Silver
    Me.TableLayoutPanel18.SetColumnSpan(Me.Label154, 4)
    Me.Label154.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label154.Location = New System.Drawing.Point(537, 2)
    Me.Label154.Margin = New System.Windows.Forms.Padding(0)
    Me.Label154.Name = "Label154"
    Me.Label154.Size = New System.Drawing.Size(326, 37)
    Me.Label154.TabIndex = 0
    Me.Label154.Text = "Male"
    Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label155
    '
    Me.Label155.AutoSize = True
    Me.Label155.BackColor = System.Drawing.Color.Transparent
    Me.Label155.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label155.Location = New System.Drawing.Point(541, 41)
    Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label155.Name = "Label155"
    Me.Label155.Size = New System.Drawing.Size(72, 43)
    Me.Label155.TabIndex = 8
    Me.Label155.Text = "<5     years"
    Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label156
    '
    Me.Label156.AutoSize = True
    Me.Label156.BackColor = System.Drawing.Color.Transparent
    Me.Label156.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label156.Location = New System.Drawing.Point(623, 41)
    Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label156.Name = "Label156"
    Me.Label156.Size = New System.Drawing.Size(72, 43)
    Me.Label156.TabIndex = 9
    Me.Label156.Text = "5-14 years"
    Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label157
    '
    Me.Label157.AutoSize = True
    Me.Label157.BackColor = System.Drawing.Color.Transparent
    Me.Label157.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label157.Location = New System.Drawing.Point(705, 41)
    Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label157.Name = "Label157"
    Me.Label157.Size = New System.Drawing.Size(72, 43)
    Me.Label157.TabIndex = 10
    Me.Label157.Text = "15-19 years"
    Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label158
    '
    Me.Label158.AutoSize = True
    Me.Label158.BackColor = System.Drawing.Color.Transparent
    Me.Label158.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label158.Location = New System.Drawing.Point(787, 41)
    Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label158.Name = "Label158"
    Me.Label158.Size = New System.Drawing.Size(72, 43)
    Me.Label158.TabIndex = 11
    Me.Label158.Text = "20+ years"
    Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label159
    '
    Me.Label159.AutoSize = True
    Me.Label159.BackColor = System.Drawing.Color.Transparent
    Me.Label159.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label159.Location = New System.Drawing.Point(869, 41)
    Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label159.Name = "Label159"
    Me.Label159.Size = New System.Drawing.Size(72, 43)
    Me.Label159.TabIndex = 12
    Me.Label159.Text = "<5    years"
    Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label160
    '
    Me.Label160.AutoSize = True
    Me.Label160.BackColor = System.Drawing.Color.Transparent
    Me.Label160.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label160.Location = New System.Drawing.Point(951, 41)
    Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label160.Name = "Label160"
    Me.Label160.Size = New System.Drawing.Size(72, 43)
    Me.Label160.TabIndex = 13
    Me.Label160.Text = "5-14 years"
    Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label161
    '
    Me.Label161.AutoSize = True
    Me.Label161.BackColor = System.Drawing.Color.Transparent
    Me.Label161.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label161.Location = New System.Drawing.Point(1033, 41)
    Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label161.Name = "Label161"
    Me.Label161.Size = New System.Drawing.Size(72, 43)
    Me.Label161.TabIndex = 14
    Me.Label161.Text = "15-19 years"
    Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label162
    '
    Me.Label162.AutoSize = True
    Me.Label162.BackColor = System.Drawing.Color.Transparent
    Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label162.Location = New System.Drawing.Point(1197, 41)
    Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label162.Name = "Label162"
    Me.Label162.Size = New System.Drawing.Size(76, 43)
    Me.Label162.TabIndex = 15
    Me.Label162.Text = "Pregnant"
    Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label163
    '
    Me.Label163.AutoSize = True
    Me.Label163.BackColor = System.Drawing.Color.Transparent
    Me.Label163.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label163.Location = New System.Drawing.Point(1283, 41)
    Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label163.Name = "Label163"
    Me.Label163.Size = New System.Drawing.Size(84, 43)
    Me.Label163.TabIndex = 16
    Me.Label163.Text = "Breast Feed"
    Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label164
    '
    Me.Label164.AutoSize = True
    Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label164.Location = New System.Drawing.Point(6, 176)
    Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label164.Name = "Label164"
    Me.Label164.Size = New System.Drawing.Size(523, 40)
    Me.Label164.TabIndex = 31
    Me.Label164.Text = "Percentage of adults and children known to be alive and on treatment 12 months af" & _
    "ter initiation of antiretroviral therapy"
    '
    'Den_MLT5
    '
    Me.Den_MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Den_MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Den_MLT5.Location = New System.Drawing.Point(541, 139)
    Me.Den_MLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Den_MLT5.Name = "Den_MLT5"
    Me.Den_MLT5.Size = New System.Drawing.Size(71, 26)
    Me.Den_MLT5.TabIndex = 9511
    Me.Den_MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Num_MLT5
    '
    Me.Num_MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Num_MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Num_MLT5.Location = New System.Drawing.Point(541, 94)
    Me.Num_MLT5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Num_MLT5.Name = "Num_MLT5"
    Me.Num_MLT5.Size = New System.Drawing.Size(71, 26)
    Me.Num_MLT5.TabIndex = 9501
    Me.Num_MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Den_M5to14
    '
    Me.Den_M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Den_M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Den_M5to14.Location = New System.Drawing.Point(623, 139)
    Me.Den_M5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Den_M5to14.Name = "Den_M5to14"
    Me.Den_M5to14.Size = New System.Drawing.Size(71, 26)
    Me.Den_M5to14.TabIndex = 9512
    Me.Den_M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'frmCTC_New
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(1453, 770)
    Me.Controls.Add(Me.Panel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Name = "frmCTC_New"
    Me.Text = "frmCTC_New"
    Me.Care.ResumeLayout(false)
    Me.Care.PerformLayout
    Me.TableLayoutPanel14.ResumeLayout(false)
    Me.TableLayoutPanel14.PerformLayout
    Me.TableLayoutPanel11.ResumeLayout(false)
    Me.TableLayoutPanel11.PerformLayout
    Me.TableLayoutPanel4.ResumeLayout(false)
    Me.TableLayoutPanel4.PerformLayout
    Me.TableLayoutPanel12.ResumeLayout(false)
    Me.TableLayoutPanel12.PerformLayout
    Me.TableLayoutPanel5.ResumeLayout(false)
    Me.TableLayoutPanel5.PerformLayout
    Me.TableLayoutPanel7.ResumeLayout(false)
    Me.TableLayoutPanel7.PerformLayout
    Me.TableLayoutPanel6.ResumeLayout(false)
    Me.TableLayoutPanel6.PerformLayout
    Me.TableLayoutPanel8.ResumeLayout(false)
    Me.TableLayoutPanel8.PerformLayout
    Me.TableLayoutPanel9.ResumeLayout(false)
    Me.TableLayoutPanel9.PerformLayout
    Me.TableLayoutPanel10.ResumeLayout(false)
    Me.TableLayoutPanel10.PerformLayout
    Me.TableLayoutPanel1.ResumeLayout(false)
    Me.TableLayoutPanel1.PerformLayout
    Me.TableLayoutPanel2.ResumeLayout(false)
    Me.TableLayoutPanel2.PerformLayout
    Me.Cohort.ResumeLayout(false)
    Me.Cohort.PerformLayout
    Me.GroupBox3.ResumeLayout(false)
    Me.GroupBox3.PerformLayout
    Me.GroupBox2.ResumeLayout(false)
    Me.GroupBox2.PerformLayout
    Me.Panel3.ResumeLayout(false)
    Me.Panel3.PerformLayout
    Me.GroupBox1.ResumeLayout(false)
    Me.Panel1.ResumeLayout(false)
    Me.TabControl1.ResumeLayout(false)
    Me.CrossSectional.ResumeLayout(false)
    Me.CrossSectional.PerformLayout
    Me.TableLayoutPanel3.ResumeLayout(false)
    Me.TableLayoutPanel3.PerformLayout
    Me.SAPR.ResumeLayout(false)
    Me.SAPR.PerformLayout
    Me.TabControl2.ResumeLayout(false)
    Me.Retention.ResumeLayout(false)
    Me.TableLayoutPanel18.ResumeLayout(false)
    Me.TableLayoutPanel18.PerformLayout
    Me.ResumeLayout(false)

End Sub
End Class
