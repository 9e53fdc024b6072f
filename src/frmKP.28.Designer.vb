Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M45to49.TabIndex = 21207
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M40to44
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.Location = New System.Drawing.Point(1137, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M40to44"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.TabIndex = 21206
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M35to39
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.Location = New System.Drawing.Point(996, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M35to39"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.TabIndex = 21205
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M30to34
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.Location = New System.Drawing.Point(855, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M30to34"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.TabIndex = 21204
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M25to29
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.Location = New System.Drawing.Point(714, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M25to29"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.TabIndex = 21203
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M20to24
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.Location = New System.Drawing.Point(573, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M20to24"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.TabIndex = 21202
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label292.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(2265, 83)
        Me.Label292.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(129, 86)
        Me.Label292.TabIndex = 255
        Me.Label292.Text = "35-39 years"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label293.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(2124, 83)
        Me.Label293.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(129, 86)
        Me.Label293.TabIndex = 258
        Me.Label293.Text = "30-34 years"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label294.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(1983, 83)
        Me.Label294.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(129, 86)
        Me.Label294.TabIndex = 254
        Me.Label294.Text = "25-29 years"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label295.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(1842, 83)
        Me.Label295.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(129, 86)
        Me.Label295.TabIndex = 253
        Me.Label295.Text = "20-24 years"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label296.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(1701, 83)
        Me.Label296.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(129, 86)
        Me.Label296.TabIndex = 252
        Me.Label296.Text = "15-19 years"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label297.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(2406, 83)
        Me.Label297.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(129, 86)
        Me.Label297.TabIndex = 259
        Me.Label297.Text = "40-44 years"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label298.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(2547, 83)
        Me.Label298.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(129, 86)
        Me.Label298.TabIndex = 257
        Me.Label298.Text = "45-49 years"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(2688, 83)
        Me.Label299.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(129, 86)
        Me.Label299.TabIndex = 256
        Me.Label299.Text = "50+ years"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(1419, 83)
        Me.Label300.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(129, 86)
        Me.Label300.TabIndex = 138
        Me.Label300.Text = "50+ years"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(1278, 83)
        Me.Label301.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(129, 86)
        Me.Label301.TabIndex = 138
        Me.Label301.Text = "45-49 years"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(1137, 83)
        Me.Label302.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(129, 86)
        Me.Label302.TabIndex = 139
        Me.Label302.Text = "40-44 years"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label303, 21)
        Me.Label303.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(2, 2)
        Me.Label303.Margin = New System.Windows.Forms.Padding(0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(3244, 79)
        Me.Label303.TabIndex = 273
        Me.Label303.Text = "1. Number of individual HIV self-test kits distributed"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(432, 83)
        Me.Label304.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(129, 86)
        Me.Label304.TabIndex = 109
        Me.Label304.Text = "15-19 years"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(573, 83)
        Me.Label305.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(129, 86)
        Me.Label305.TabIndex = 134
        Me.Label305.Text = "20-24 years"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(714, 83)
        Me.Label306.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(129, 86)
        Me.Label306.TabIndex = 135
        Me.Label306.Text = "25-29 years"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(855, 83)
        Me.Label307.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(129, 86)
        Me.Label307.TabIndex = 138
        Me.Label307.Text = "30-34 years"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(996, 83)
        Me.Label308.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(129, 86)
        Me.Label308.TabIndex = 137
        Me.Label308.Text = "35-39 years"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M15to19
        '
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.Location = New System.Drawing.Point(432, 178)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M15to19"
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.TabIndex = 21201
        Me.HTS_SELF_Self_KitsDistributed_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(185, 171)
        Me.Label310.Margin = New System.Windows.Forms.Padding(0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(240, 69)
        Me.Label310.TabIndex = 2
        Me.Label310.Text = "Assisted"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(2, 171)
        Me.Label311.Margin = New System.Windows.Forms.Padding(0)
        Me.Label311.Name = "Label311"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label311, 2)
        Me.Label311.Size = New System.Drawing.Size(181, 140)
        Me.Label311.TabIndex = 1
        Me.Label311.Text = "Self"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label312, 2)
        Me.Label312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label312.Location = New System.Drawing.Point(2, 1165)
        Me.Label312.Margin = New System.Windows.Forms.Padding(0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(423, 86)
        Me.Label312.TabIndex = 1
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F45to49
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.Name = "HTS_SELF_Self_HIVPositive_Assisted_F45to49"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.TabIndex = 21503
        Me.HTS_SELF_Self_HIVPositive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.Name = "HTS_SELF_Self_HIVPositive_Assisted_F50Plus"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.TabIndex = 21504
        Me.HTS_SELF_Self_HIVPositive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.TabIndex = 21631
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.TabIndex = 21632
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label314, 2)
        Me.Label314.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label314.Location = New System.Drawing.Point(2, 2247)
        Me.Label314.Margin = New System.Windows.Forms.Padding(0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(423, 86)
        Me.Label314.TabIndex = 0
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label315, 21)
        Me.Label315.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(2, 1679)
        Me.Label315.Margin = New System.Windows.Forms.Padding(0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(3244, 69)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "4. HIV self test  confirmed hiv positive"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(185, 1253)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(240, 69)
        Me.Label162.TabIndex = 21873
        Me.Label162.Text = "Assisted"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(1555, 2247)
        Me.Label236.Margin = New System.Windows.Forms.Padding(0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(139, 86)
        Me.Label236.TabIndex = 21991
        Me.Label236.Text = "Total Males"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(2965, 2247)
        Me.Label231.Margin = New System.Windows.Forms.Padding(0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(281, 86)
        Me.Label231.TabIndex = 21992
        Me.Label231.Text = "Total Males + Females"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(1555, 1165)
        Me.Label229.Margin = New System.Windows.Forms.Padding(0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(139, 86)
        Me.Label229.TabIndex = 21988
        Me.Label229.Text = "Total Males"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(2965, 1165)
        Me.Label192.Margin = New System.Windows.Forms.Padding(0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(281, 86)
        Me.Label192.TabIndex = 21989
        Me.Label192.Text = "Total Males + Females"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(2266, 195)
        Me.Panel3.TabIndex = 176
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(1568, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.GroupBox2.Size = New System.Drawing.Size(493, 186)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "SAPR1_Oct-Mar", "SAPR2_Apr-Sep"})
        Me.ComboQuater.Location = New System.Drawing.Point(203, 43)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(191, 47)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2023", "2022", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(203, 114)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(191, 47)
        Me.ComboYear.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 124)
        Me.Label3.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 39)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(35, 50)
        Me.Label4.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 39)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Quarter"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 2)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.GroupBox3.Size = New System.Drawing.Size(616, 174)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(496, 117)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(77, 31)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(496, 50)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(77, 31)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(173, 103)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(316, 47)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(173, 33)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(316, 47)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 110)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 39)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 39)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(651, 79)
        Me.Label5.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(214, 39)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Facility/Ward"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFacilityID.Location = New System.Drawing.Point(1413, 76)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(128, 39)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(931, 69)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(457, 47)
        Me.ComboFacility.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdExport)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdCTC2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(2596, 1532)
        Me.SplitContainer1.SplitterDistance = 95
        Me.SplitContainer1.SplitterWidth = 7
        Me.SplitContainer1.TabIndex = 2
        '
        'cmdExport
        '
        Me.cmdExport.Location = New System.Drawing.Point(2458, 46)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(154, 85)
        Me.cmdExport.TabIndex = 178
        Me.cmdExport.Text = "Export"
        Me.cmdExport.UseVisualStyleBackColor = True
        '
        'cmdCTC2
        '
        Me.cmdCTC2.Location = New System.Drawing.Point(2273, 45)
        Me.cmdCTC2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.cmdCTC2.Name = "cmdCTC2"
        Me.cmdCTC2.Size = New System.Drawing.Size(181, 86)
        Me.cmdCTC2.TabIndex = 177
        Me.cmdCTC2.Text = "TAS DB"
        Me.cmdCTC2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = """*.mdb|*.mdb|All Files|*.*"""
        '
        'frmKP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(2596, 1532)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "frmKP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.KVP.ResumeLayout(False)
        Me.KVP.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel_KVP.ResumeLayout(False)
        Me.TableLayoutPanel_KVP.PerformLayout()
        Me.tableLayoutPanel4.ResumeLayout(False)
        Me.tableLayoutPanel4.PerformLayout()
        Me.tableLayoutPanel2.ResumeLayout(False)
        Me.tableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.PrEP.ResumeLayout(False)
        Me.PrEP.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel_PrEP.ResumeLayout(False)
        Me.TableLayoutPanel_PrEP.PerformLayout()
        Me.HTS_SELF.ResumeLayout(False)
        Me.HTS_SELF.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TableLayoutPanel_HTS_SELF.ResumeLayout(False)
        Me.TableLayoutPanel_HTS_SELF.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
