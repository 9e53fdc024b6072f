Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(2, 668)
        Me.Label255.Margin = New System.Windows.Forms.Padding(0)
        Me.Label255.Name = "Label255"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label255, 2)
        Me.Label255.Size = New System.Drawing.Size(181, 140)
        Me.Label255.TabIndex = 0
        Me.Label255.Text = "Self"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(2265, 1165)
        Me.Label256.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(129, 86)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "35-39 years"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(855, 1165)
        Me.Label257.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(129, 86)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "30-34 years"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(714, 1165)
        Me.Label258.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(129, 86)
        Me.Label258.TabIndex = 0
        Me.Label258.Text = "25-29 years"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(1842, 1165)
        Me.Label259.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(129, 86)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "20-24 years"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(432, 1165)
        Me.Label260.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(129, 86)
        Me.Label260.TabIndex = 0
        Me.Label260.Text = "15-19 years"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(1137, 1165)
        Me.Label261.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(129, 86)
        Me.Label261.TabIndex = 0
        Me.Label261.Text = "40-44 years"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(2547, 1165)
        Me.Label262.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(129, 86)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "45-49 years"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(1419, 1165)
        Me.Label263.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(129, 86)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "50+ years"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(2688, 1165)
        Me.Label264.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(129, 86)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "50+ years"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(1278, 1165)
        Me.Label265.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(129, 86)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "45-49 years"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label266.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(2406, 1165)
        Me.Label266.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(129, 86)
        Me.Label266.TabIndex = 0
        Me.Label266.Text = "40-44 years"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(1701, 1165)
        Me.Label267.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(129, 86)
        Me.Label267.TabIndex = 0
        Me.Label267.Text = "15-19 years"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(573, 1165)
        Me.Label268.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(129, 86)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "20-24 years"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(1983, 1165)
        Me.Label269.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(129, 86)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "25-29 years"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(2124, 1165)
        Me.Label270.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(129, 86)
        Me.Label270.TabIndex = 0
        Me.Label270.Text = "30-34 years"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(996, 1165)
        Me.Label271.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(129, 86)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "35-39 years"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label272, 2)
        Me.Label272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label272.Location = New System.Drawing.Point(2, 83)
        Me.Label272.Margin = New System.Windows.Forms.Padding(0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(423, 86)
        Me.Label272.TabIndex = 0
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label273, 21)
        Me.Label273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(2, 597)
        Me.Label273.Margin = New System.Windows.Forms.Padding(0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(3244, 69)
        Me.Label273.TabIndex = 1
        Me.Label273.Text = "2. HIV self test result returned"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.TabIndex = 21392
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.TabIndex = 21391
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.TabIndex = 21390
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.TabIndex = 21389
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.TabIndex = 21388
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.TabIndex = 21387
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.TabIndex = 21386
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.TabIndex = 21385
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.TabIndex = 21384
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.TabIndex = 21383
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.TabIndex = 21382
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.TabIndex = 21381
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.TabIndex = 21380
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.TabIndex = 21379
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.TabIndex = 21378
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.TabIndex = 21377
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.Name = "HTS_SELF_Other_ResultReturned_Assisted_F50Plus"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.TabIndex = 21376
        Me.HTS_SELF_Other_ResultReturned_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F45to49
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.Location = New System.Drawing.Point(2547, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.Name = "HTS_SELF_Other_ResultReturned_Assisted_F45to49"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.TabIndex = 21375
        Me.HTS_SELF_Other_ResultReturned_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F40to44
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.Location = New System.Drawing.Point(2406, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.Name = "HTS_SELF_Other_ResultReturned_Assisted_F40to44"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.TabIndex = 21374
        Me.HTS_SELF_Other_ResultReturned_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F35to39
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.Location = New System.Drawing.Point(2265, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.Name = "HTS_SELF_Other_ResultReturned_Assisted_F35to39"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.TabIndex = 21373
        Me.HTS_SELF_Other_ResultReturned_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F30to34
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.Location = New System.Drawing.Point(2124, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.Name = "HTS_SELF_Other_ResultReturned_Assisted_F30to34"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.TabIndex = 21372
        Me.HTS_SELF_Other_ResultReturned_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F25to29
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.Location = New System.Drawing.Point(1983, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.Name = "HTS_SELF_Other_ResultReturned_Assisted_F25to29"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.TabIndex = 21371
        Me.HTS_SELF_Other_ResultReturned_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F20to24
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.Location = New System.Drawing.Point(1842, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.Name = "HTS_SELF_Other_ResultReturned_Assisted_F20to24"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.TabIndex = 21370
        Me.HTS_SELF_Other_ResultReturned_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_F15to19
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.Location = New System.Drawing.Point(1701, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.Name = "HTS_SELF_Other_ResultReturned_Assisted_F15to19"
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.TabIndex = 21369
        Me.HTS_SELF_Other_ResultReturned_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.Name = "HTS_SELF_Other_ResultReturned_Assisted_M50Plus"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.TabIndex = 21368
        Me.HTS_SELF_Other_ResultReturned_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M45to49
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.Location = New System.Drawing.Point(1278, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.Name = "HTS_SELF_Other_ResultReturned_Assisted_M45to49"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.TabIndex = 21367
        Me.HTS_SELF_Other_ResultReturned_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M40to44
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.Location = New System.Drawing.Point(1137, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.Name = "HTS_SELF_Other_ResultReturned_Assisted_M40to44"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.TabIndex = 21366
        Me.HTS_SELF_Other_ResultReturned_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M35to39
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.Location = New System.Drawing.Point(996, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.Name = "HTS_SELF_Other_ResultReturned_Assisted_M35to39"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.TabIndex = 21365
        Me.HTS_SELF_Other_ResultReturned_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M30to34
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.Location = New System.Drawing.Point(855, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.Name = "HTS_SELF_Other_ResultReturned_Assisted_M30to34"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.TabIndex = 21364
        Me.HTS_SELF_Other_ResultReturned_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M25to29
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.Location = New System.Drawing.Point(714, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.Name = "HTS_SELF_Other_ResultReturned_Assisted_M25to29"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.TabIndex = 21363
        Me.HTS_SELF_Other_ResultReturned_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M20to24
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.Location = New System.Drawing.Point(573, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.Name = "HTS_SELF_Other_ResultReturned_Assisted_M20to24"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.TabIndex = 21362
        Me.HTS_SELF_Other_ResultReturned_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_M15to19
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.Location = New System.Drawing.Point(432, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.Name = "HTS_SELF_Other_ResultReturned_Assisted_M15to19"
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.TabIndex = 21361
        Me.HTS_SELF_Other_ResultReturned_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.TabIndex = 21360
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.TabIndex = 21359
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.TabIndex = 21358
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.TabIndex = 21357
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.TabIndex = 21356
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.TabIndex = 21355
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
    End Sub

End Class
