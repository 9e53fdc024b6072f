Partial Class frmHTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.POS_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F10TO14.MaxLength = 20
        Me.POS_F10TO14.Name = "POS_F10TO14"
        Me.POS_F10TO14.ReadOnly = True
        Me.POS_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.POS_F10TO14.TabIndex = 60
        Me.POS_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M10TO14
        '
        Me.POS_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M10TO14.BackColor = System.Drawing.Color.White
        Me.POS_M10TO14.Location = New System.Drawing.Point(845, 490)
        Me.POS_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M10TO14.MaxLength = 20
        Me.POS_M10TO14.Name = "POS_M10TO14"
        Me.POS_M10TO14.ReadOnly = True
        Me.POS_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.POS_M10TO14.TabIndex = 59
        Me.POS_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL10TO14
        '
        Me.TST_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL10TO14.Enabled = False
        Me.TST_TOTAL10TO14.Location = New System.Drawing.Point(663, 490)
        Me.TST_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL10TO14.MaxLength = 20
        Me.TST_TOTAL10TO14.Name = "TST_TOTAL10TO14"
        Me.TST_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL10TO14.TabIndex = 3955
        Me.TST_TOTAL10TO14.TabStop = False
        Me.TST_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F10TO14
        '
        Me.TST_F10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F10TO14.BackColor = System.Drawing.Color.White
        Me.TST_F10TO14.Location = New System.Drawing.Point(502, 490)
        Me.TST_F10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F10TO14.MaxLength = 20
        Me.TST_F10TO14.Name = "TST_F10TO14"
        Me.TST_F10TO14.ReadOnly = True
        Me.TST_F10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST_F10TO14.TabIndex = 58
        Me.TST_F10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M10TO14
        '
        Me.TST_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M10TO14.BackColor = System.Drawing.Color.White
        Me.TST_M10TO14.Location = New System.Drawing.Point(341, 490)
        Me.TST_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M10TO14.MaxLength = 20
        Me.TST_M10TO14.Name = "TST_M10TO14"
        Me.TST_M10TO14.ReadOnly = True
        Me.TST_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST_M10TO14.TabIndex = 57
        Me.TST_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL5TO9
        '
        Me.POS_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL5TO9.Enabled = False
        Me.POS_TOTAL5TO9.Location = New System.Drawing.Point(1167, 417)
        Me.POS_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL5TO9.MaxLength = 20
        Me.POS_TOTAL5TO9.Name = "POS_TOTAL5TO9"
        Me.POS_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL5TO9.TabIndex = 3947
        Me.POS_TOTAL5TO9.TabStop = False
        Me.POS_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F5TO9
        '
        Me.POS_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F5TO9.BackColor = System.Drawing.Color.White
        Me.POS_F5TO9.Location = New System.Drawing.Point(1006, 417)
        Me.POS_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F5TO9.MaxLength = 20
        Me.POS_F5TO9.Name = "POS_F5TO9"
        Me.POS_F5TO9.ReadOnly = True
        Me.POS_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.POS_F5TO9.TabIndex = 44
        Me.POS_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M5TO9
        '
        Me.POS_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M5TO9.BackColor = System.Drawing.Color.White
        Me.POS_M5TO9.Location = New System.Drawing.Point(845, 417)
        Me.POS_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M5TO9.MaxLength = 20
        Me.POS_M5TO9.Name = "POS_M5TO9"
        Me.POS_M5TO9.ReadOnly = True
        Me.POS_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.POS_M5TO9.TabIndex = 43
        Me.POS_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL5TO9
        '
        Me.TST_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL5TO9.Enabled = False
        Me.TST_TOTAL5TO9.Location = New System.Drawing.Point(663, 417)
        Me.TST_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL5TO9.MaxLength = 20
        Me.TST_TOTAL5TO9.Name = "TST_TOTAL5TO9"
        Me.TST_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL5TO9.TabIndex = 3940
        Me.TST_TOTAL5TO9.TabStop = False
        Me.TST_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F5TO9
        '
        Me.TST_F5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F5TO9.BackColor = System.Drawing.Color.White
        Me.TST_F5TO9.Location = New System.Drawing.Point(502, 417)
        Me.TST_F5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F5TO9.MaxLength = 20
        Me.TST_F5TO9.Name = "TST_F5TO9"
        Me.TST_F5TO9.ReadOnly = True
        Me.TST_F5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST_F5TO9.TabIndex = 42
        Me.TST_F5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M5TO9
        '
        Me.TST_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M5TO9.BackColor = System.Drawing.Color.White
        Me.TST_M5TO9.Location = New System.Drawing.Point(341, 417)
        Me.TST_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M5TO9.MaxLength = 20
        Me.TST_M5TO9.Name = "TST_M5TO9"
        Me.TST_M5TO9.ReadOnly = True
        Me.TST_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST_M5TO9.TabIndex = 41
        Me.TST_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTAL1TO4
        '
        Me.POS_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTAL1TO4.Enabled = False
        Me.POS_TOTAL1TO4.Location = New System.Drawing.Point(1167, 344)
        Me.POS_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTAL1TO4.MaxLength = 20
        Me.POS_TOTAL1TO4.Name = "POS_TOTAL1TO4"
        Me.POS_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTAL1TO4.TabIndex = 3932
        Me.POS_TOTAL1TO4.TabStop = False
        Me.POS_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_F1TO4
        '
        Me.POS_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_F1TO4.BackColor = System.Drawing.Color.White
        Me.POS_F1TO4.Location = New System.Drawing.Point(1006, 344)
        Me.POS_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_F1TO4.MaxLength = 20
        Me.POS_F1TO4.Name = "POS_F1TO4"
        Me.POS_F1TO4.ReadOnly = True
        Me.POS_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.POS_F1TO4.TabIndex = 28
        Me.POS_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_M1TO4
        '
        Me.POS_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_M1TO4.BackColor = System.Drawing.Color.White
        Me.POS_M1TO4.Location = New System.Drawing.Point(845, 344)
        Me.POS_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_M1TO4.MaxLength = 20
        Me.POS_M1TO4.Name = "POS_M1TO4"
        Me.POS_M1TO4.ReadOnly = True
        Me.POS_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.POS_M1TO4.TabIndex = 27
        Me.POS_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTAL1TO4
        '
        Me.TST_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTAL1TO4.Enabled = False
        Me.TST_TOTAL1TO4.Location = New System.Drawing.Point(663, 344)
        Me.TST_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTAL1TO4.MaxLength = 20
        Me.TST_TOTAL1TO4.Name = "TST_TOTAL1TO4"
        Me.TST_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTAL1TO4.TabIndex = 100111
        Me.TST_TOTAL1TO4.TabStop = False
        Me.TST_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_F1TO4
        '
        Me.TST_F1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_F1TO4.BackColor = System.Drawing.Color.White
        Me.TST_F1TO4.Location = New System.Drawing.Point(502, 344)
        Me.TST_F1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_F1TO4.MaxLength = 20
        Me.TST_F1TO4.Name = "TST_F1TO4"
        Me.TST_F1TO4.ReadOnly = True
        Me.TST_F1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST_F1TO4.TabIndex = 26
        Me.TST_F1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_M1TO4
        '
        Me.TST_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_M1TO4.BackColor = System.Drawing.Color.White
        Me.TST_M1TO4.Location = New System.Drawing.Point(341, 344)
        Me.TST_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_M1TO4.MaxLength = 20
        Me.TST_M1TO4.Name = "TST_M1TO4"
        Me.TST_M1TO4.ReadOnly = True
        Me.TST_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST_M1TO4.TabIndex = 25
        Me.TST_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_TOTALL1
        '
        Me.POS_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.POS_TOTALL1.Enabled = False
        Me.POS_TOTALL1.Location = New System.Drawing.Point(1167, 271)
        Me.POS_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_TOTALL1.MaxLength = 20
        Me.POS_TOTALL1.Name = "POS_TOTALL1"
        Me.POS_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.POS_TOTALL1.TabIndex = 3917
        Me.POS_TOTALL1.TabStop = False
        Me.POS_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_FL1
        '
        Me.POS_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_FL1.BackColor = System.Drawing.Color.White
        Me.POS_FL1.Location = New System.Drawing.Point(1006, 271)
        Me.POS_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_FL1.MaxLength = 20
        Me.POS_FL1.Name = "POS_FL1"
        Me.POS_FL1.ReadOnly = True
        Me.POS_FL1.Size = New System.Drawing.Size(138, 38)
        Me.POS_FL1.TabIndex = 12
        Me.POS_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS_ML1
        '
        Me.POS_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS_ML1.BackColor = System.Drawing.Color.White
        Me.POS_ML1.Location = New System.Drawing.Point(845, 271)
        Me.POS_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.POS_ML1.MaxLength = 20
        Me.POS_ML1.Name = "POS_ML1"
        Me.POS_ML1.ReadOnly = True
        Me.POS_ML1.Size = New System.Drawing.Size(138, 38)
        Me.POS_ML1.TabIndex = 11
        Me.POS_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_TOTALL1
        '
        Me.TST_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.TST_TOTALL1.Enabled = False
        Me.TST_TOTALL1.Location = New System.Drawing.Point(663, 271)
        Me.TST_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_TOTALL1.MaxLength = 20
        Me.TST_TOTALL1.Name = "TST_TOTALL1"
        Me.TST_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.TST_TOTALL1.TabIndex = 3910
        Me.TST_TOTALL1.TabStop = False
        Me.TST_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_FL1
        '
        Me.TST_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_FL1.BackColor = System.Drawing.Color.White
        Me.TST_FL1.Location = New System.Drawing.Point(502, 271)
        Me.TST_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_FL1.MaxLength = 20
        Me.TST_FL1.Name = "TST_FL1"
        Me.TST_FL1.ReadOnly = True
        Me.TST_FL1.Size = New System.Drawing.Size(138, 38)
        Me.TST_FL1.TabIndex = 10
        Me.TST_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST_ML1
        '
        Me.TST_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST_ML1.BackColor = System.Drawing.Color.White
        Me.TST_ML1.Location = New System.Drawing.Point(341, 271)
        Me.TST_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST_ML1.MaxLength = 20
        Me.TST_ML1.Name = "TST_ML1"
        Me.TST_ML1.ReadOnly = True
        Me.TST_ML1.Size = New System.Drawing.Size(138, 38)
        Me.TST_ML1.TabIndex = 9
        Me.TST_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(30, 1)
        Me.Label130.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(270, 155)
        Me.Label130.TabIndex = 3886
        Me.Label130.Text = "Indicator"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(30, 254)
        Me.Label154.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(270, 72)
        Me.Label154.TabIndex = 3858
        Me.Label154.Text = "<1 year"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(30, 327)
        Me.Label155.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(270, 72)
        Me.Label155.TabIndex = 3859
        Me.Label155.Text = "1-4 years"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(30, 400)
        Me.Label161.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(270, 72)
        Me.Label161.TabIndex = 3860
        Me.Label161.Text = "5-9 years"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(30, 473)
        Me.Label167.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(270, 72)
        Me.Label167.TabIndex = 3861
        Me.Label167.Text = "10-14 years"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(30, 546)
        Me.Label168.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(270, 72)
        Me.Label168.TabIndex = 3862
        Me.Label168.Text = "15-19 years"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(30, 619)
        Me.Label169.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(270, 72)
        Me.Label169.TabIndex = 3863
        Me.Label169.Text = "20-24 years"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(30, 692)
        Me.Label170.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(270, 72)
        Me.Label170.TabIndex = 3864
        Me.Label170.Text = "25-29 years"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(30, 765)
        Me.Label171.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(270, 72)
        Me.Label171.TabIndex = 3865
        Me.Label171.Text = "30-34 years"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(30, 838)
        Me.Label172.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(270, 72)
        Me.Label172.TabIndex = 3866
        Me.Label172.Text = "35-39 years"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(30, 911)
        Me.Label173.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(270, 72)
        Me.Label173.TabIndex = 3867
        Me.Label173.Text = "40-44 years"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(30, 984)
        Me.Label174.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(270, 72)
        Me.Label174.TabIndex = 3868
        Me.Label174.Text = "45-49 years"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(30, 1057)
        Me.Label175.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(270, 72)
        Me.Label175.TabIndex = 3870
        Me.Label175.Text = "50+ years"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(30, 1130)
        Me.Label178.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(270, 72)
        Me.Label178.TabIndex = 3873
        Me.Label178.Text = "Total"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label179, 3)
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(338, 1)
        Me.Label179.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(466, 155)
        Me.Label179.TabIndex = 3879
        Me.Label179.Text = "2. Idadi ya wateja wapya waliopata ushauri nasaha baada ya kupima na kupewa majib" &
    "u ya VVU"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(338, 157)
        Me.Label180.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(144, 72)
        Me.Label180.TabIndex = 3882
        Me.Label180.Text = "Male"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(499, 157)
        Me.Label181.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(144, 72)
        Me.Label181.TabIndex = 3881
        Me.Label181.Text = "Female"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(842, 157)
        Me.Label182.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(144, 72)
        Me.Label182.TabIndex = 3899
        Me.Label182.Text = "Male"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(1003, 157)
        Me.Label183.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(144, 72)
        Me.Label183.TabIndex = 3883
        Me.Label183.Text = "Female"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(30, 157)
        Me.Label184.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(270, 72)
        Me.Label184.TabIndex = 3887
        Me.Label184.Text = "Age   /    Sex"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label185, 3)
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(842, 1)
        Me.Label185.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(466, 155)
        Me.Label185.TabIndex = 3880
        Me.Label185.Text = "3. Idadi ya wateja wapya waliopimwa na wakapatikanan na VVU"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(813, 1)
        Me.Label186.Margin = New System.Windows.Forms.Padding(0)
        Me.Label186.Name = "Label186"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label186, 16)
        Me.Label186.Size = New System.Drawing.Size(20, 1201)
        Me.Label186.TabIndex = 3890
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(660, 157)
        Me.Label187.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(144, 72)
        Me.Label187.TabIndex = 3888
        Me.Label187.Text = "Total"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label152, 3)
        Me.Label152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(1850, 1)
        Me.Label152.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(466, 155)
        Me.Label152.TabIndex = 3880
        Me.Label152.Text = "6. Idadi ya wateja waliorudi na kupimwa na wakapatikana na VVU"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(1164, 157)
        Me.Label188.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(144, 72)
        Me.Label188.TabIndex = 3891
        Me.Label188.Text = "Total"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Location = New System.Drawing.Point(309, 1)
        Me.Label189.Margin = New System.Windows.Forms.Padding(0)
        Me.Label189.Name = "Label189"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label189, 16)
        Me.Label189.Size = New System.Drawing.Size(20, 1201)
        Me.Label189.TabIndex = 3900
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label190, 3)
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Location = New System.Drawing.Point(834, 230)
        Me.Label190.Margin = New System.Windows.Forms.Padding(0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(482, 23)
        Me.Label190.TabIndex = 3903
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label191, 3)
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label191.Location = New System.Drawing.Point(330, 230)
        Me.Label191.Margin = New System.Windows.Forms.Padding(0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(482, 23)
        Me.Label191.TabIndex = 3902
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.Location = New System.Drawing.Point(22, 230)
        Me.Label192.Margin = New System.Windows.Forms.Padding(0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(286, 23)
        Me.Label192.TabIndex = 3904
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.Location = New System.Drawing.Point(1317, 1)
        Me.Label193.Margin = New System.Windows.Forms.Padding(0)
        Me.Label193.Name = "Label193"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label193, 16)
        Me.Label193.Size = New System.Drawing.Size(20, 1201)
        Me.Label193.TabIndex = 3901
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label146, 3)
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(1346, 1)
        Me.Label146.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(451, 152)
        Me.Label146.TabIndex = 3879
        Me.Label146.Text = "5. Idadi ya wateja waliorudi na kupata ushauri nasaha baada ya kipimo na kupewa m" &
    "ajibu ya VVU"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TST2_TOTAL
        '
        Me.TST2_TOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL.Enabled = False
        Me.TST2_TOTAL.Location = New System.Drawing.Point(1671, 1147)
        Me.TST2_TOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL.MaxLength = 20
        Me.TST2_TOTAL.Name = "TST2_TOTAL"
        Me.TST2_TOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL.TabIndex = 100849
        Me.TST2_TOTAL.TabStop = False
        Me.TST2_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_FL1
        '
        Me.TST2_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_FL1.BackColor = System.Drawing.Color.White
        Me.TST2_FL1.Location = New System.Drawing.Point(1510, 271)
        Me.TST2_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_FL1.MaxLength = 20
        Me.TST2_FL1.Name = "TST2_FL1"
        Me.TST2_FL1.ReadOnly = True
        Me.TST2_FL1.Size = New System.Drawing.Size(138, 38)
        Me.TST2_FL1.TabIndex = 14
        Me.TST2_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_FTOTAL
        '
        Me.TST2_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_FTOTAL.Enabled = False
        Me.TST2_FTOTAL.Location = New System.Drawing.Point(1510, 1147)
        Me.TST2_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_FTOTAL.MaxLength = 20
        Me.TST2_FTOTAL.Name = "TST2_FTOTAL"
        Me.TST2_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.TST2_FTOTAL.TabIndex = 100850
        Me.TST2_FTOTAL.TabStop = False
        Me.TST2_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M50PLUS
        '
        Me.TST2_M50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M50PLUS.BackColor = System.Drawing.Color.White
        Me.TST2_M50PLUS.Location = New System.Drawing.Point(1349, 1074)
        Me.TST2_M50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M50PLUS.MaxLength = 20
        Me.TST2_M50PLUS.Name = "TST2_M50PLUS"
        Me.TST2_M50PLUS.ReadOnly = True
        Me.TST2_M50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M50PLUS.TabIndex = 189
        Me.TST2_M50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL50PLUS
        '
        Me.TST2_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL50PLUS.Enabled = False
        Me.TST2_TOTAL50PLUS.Location = New System.Drawing.Point(1671, 1074)
        Me.TST2_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL50PLUS.MaxLength = 20
        Me.TST2_TOTAL50PLUS.Name = "TST2_TOTAL50PLUS"
        Me.TST2_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL50PLUS.TabIndex = 100838
        Me.TST2_TOTAL50PLUS.TabStop = False
        Me.TST2_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M45TO49
        '
        Me.TST2_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M45TO49.BackColor = System.Drawing.Color.White
        Me.TST2_M45TO49.Location = New System.Drawing.Point(1349, 1001)
        Me.TST2_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M45TO49.MaxLength = 20
        Me.TST2_M45TO49.Name = "TST2_M45TO49"
        Me.TST2_M45TO49.ReadOnly = True
        Me.TST2_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M45TO49.TabIndex = 173
        Me.TST2_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL45TO49
        '
        Me.TST2_TOTAL45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL45TO49.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL45TO49.Enabled = False
        Me.TST2_TOTAL45TO49.Location = New System.Drawing.Point(1671, 1001)
        Me.TST2_TOTAL45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL45TO49.MaxLength = 20
        Me.TST2_TOTAL45TO49.Name = "TST2_TOTAL45TO49"
        Me.TST2_TOTAL45TO49.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL45TO49.TabIndex = 100839
        Me.TST2_TOTAL45TO49.TabStop = False
        Me.TST2_TOTAL45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M40TO44
        '
        Me.TST2_M40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M40TO44.BackColor = System.Drawing.Color.White
        Me.TST2_M40TO44.Location = New System.Drawing.Point(1349, 928)
        Me.TST2_M40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M40TO44.MaxLength = 20
        Me.TST2_M40TO44.Name = "TST2_M40TO44"
        Me.TST2_M40TO44.ReadOnly = True
        Me.TST2_M40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M40TO44.TabIndex = 157
        Me.TST2_M40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL40TO44
        '
        Me.TST2_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL40TO44.Enabled = False
        Me.TST2_TOTAL40TO44.Location = New System.Drawing.Point(1671, 928)
        Me.TST2_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL40TO44.MaxLength = 20
        Me.TST2_TOTAL40TO44.Name = "TST2_TOTAL40TO44"
        Me.TST2_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL40TO44.TabIndex = 100840
        Me.TST2_TOTAL40TO44.TabStop = False
        Me.TST2_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M35TO39
        '
        Me.TST2_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M35TO39.BackColor = System.Drawing.Color.White
        Me.TST2_M35TO39.Location = New System.Drawing.Point(1349, 855)
        Me.TST2_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M35TO39.MaxLength = 20
        Me.TST2_M35TO39.Name = "TST2_M35TO39"
        Me.TST2_M35TO39.ReadOnly = True
        Me.TST2_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M35TO39.TabIndex = 141
        Me.TST2_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL35TO39
        '
        Me.TST2_TOTAL35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL35TO39.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL35TO39.Enabled = False
        Me.TST2_TOTAL35TO39.Location = New System.Drawing.Point(1671, 855)
        Me.TST2_TOTAL35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL35TO39.MaxLength = 20
        Me.TST2_TOTAL35TO39.Name = "TST2_TOTAL35TO39"
        Me.TST2_TOTAL35TO39.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL35TO39.TabIndex = 100841
        Me.TST2_TOTAL35TO39.TabStop = False
        Me.TST2_TOTAL35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M30TO34
        '
        Me.TST2_M30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M30TO34.BackColor = System.Drawing.Color.White
        Me.TST2_M30TO34.Location = New System.Drawing.Point(1349, 782)
        Me.TST2_M30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M30TO34.MaxLength = 20
        Me.TST2_M30TO34.Name = "TST2_M30TO34"
        Me.TST2_M30TO34.ReadOnly = True
        Me.TST2_M30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M30TO34.TabIndex = 125
        Me.TST2_M30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL30TO34
        '
        Me.TST2_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL30TO34.Enabled = False
        Me.TST2_TOTAL30TO34.Location = New System.Drawing.Point(1671, 782)
        Me.TST2_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL30TO34.MaxLength = 20
        Me.TST2_TOTAL30TO34.Name = "TST2_TOTAL30TO34"
        Me.TST2_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL30TO34.TabIndex = 100842
        Me.TST2_TOTAL30TO34.TabStop = False
        Me.TST2_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M25TO29
        '
        Me.TST2_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M25TO29.BackColor = System.Drawing.Color.White
        Me.TST2_M25TO29.Location = New System.Drawing.Point(1349, 709)
        Me.TST2_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M25TO29.MaxLength = 20
        Me.TST2_M25TO29.Name = "TST2_M25TO29"
        Me.TST2_M25TO29.ReadOnly = True
        Me.TST2_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M25TO29.TabIndex = 109
        Me.TST2_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL25TO29
        '
        Me.TST2_TOTAL25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL25TO29.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL25TO29.Enabled = False
        Me.TST2_TOTAL25TO29.Location = New System.Drawing.Point(1671, 709)
        Me.TST2_TOTAL25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL25TO29.MaxLength = 20
        Me.TST2_TOTAL25TO29.Name = "TST2_TOTAL25TO29"
        Me.TST2_TOTAL25TO29.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL25TO29.TabIndex = 100843
        Me.TST2_TOTAL25TO29.TabStop = False
        Me.TST2_TOTAL25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M20TO24
        '
        Me.TST2_M20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M20TO24.BackColor = System.Drawing.Color.White
        Me.TST2_M20TO24.Location = New System.Drawing.Point(1349, 636)
        Me.TST2_M20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M20TO24.MaxLength = 20
        Me.TST2_M20TO24.Name = "TST2_M20TO24"
        Me.TST2_M20TO24.ReadOnly = True
        Me.TST2_M20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M20TO24.TabIndex = 93
        Me.TST2_M20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL20TO24
        '
        Me.TST2_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL20TO24.Enabled = False
        Me.TST2_TOTAL20TO24.Location = New System.Drawing.Point(1671, 636)
        Me.TST2_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL20TO24.MaxLength = 20
        Me.TST2_TOTAL20TO24.Name = "TST2_TOTAL20TO24"
        Me.TST2_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL20TO24.TabIndex = 100844
        Me.TST2_TOTAL20TO24.TabStop = False
        Me.TST2_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M15TO19
        '
        Me.TST2_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M15TO19.BackColor = System.Drawing.Color.White
        Me.TST2_M15TO19.Location = New System.Drawing.Point(1349, 563)
        Me.TST2_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M15TO19.MaxLength = 20
        Me.TST2_M15TO19.Name = "TST2_M15TO19"
        Me.TST2_M15TO19.ReadOnly = True
        Me.TST2_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M15TO19.TabIndex = 77
        Me.TST2_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL15TO19
        '
        Me.TST2_TOTAL15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL15TO19.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL15TO19.Enabled = False
        Me.TST2_TOTAL15TO19.Location = New System.Drawing.Point(1671, 563)
        Me.TST2_TOTAL15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL15TO19.MaxLength = 20
        Me.TST2_TOTAL15TO19.Name = "TST2_TOTAL15TO19"
        Me.TST2_TOTAL15TO19.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL15TO19.TabIndex = 100845
        Me.TST2_TOTAL15TO19.TabStop = False
        Me.TST2_TOTAL15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M10TO14
        '
        Me.TST2_M10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M10TO14.BackColor = System.Drawing.Color.White
        Me.TST2_M10TO14.Location = New System.Drawing.Point(1349, 490)
        Me.TST2_M10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M10TO14.MaxLength = 20
        Me.TST2_M10TO14.Name = "TST2_M10TO14"
        Me.TST2_M10TO14.ReadOnly = True
        Me.TST2_M10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M10TO14.TabIndex = 61
        Me.TST2_M10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL10TO14
        '
        Me.TST2_TOTAL10TO14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL10TO14.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL10TO14.Enabled = False
        Me.TST2_TOTAL10TO14.Location = New System.Drawing.Point(1671, 490)
        Me.TST2_TOTAL10TO14.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL10TO14.MaxLength = 20
        Me.TST2_TOTAL10TO14.Name = "TST2_TOTAL10TO14"
        Me.TST2_TOTAL10TO14.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL10TO14.TabIndex = 100846
        Me.TST2_TOTAL10TO14.TabStop = False
        Me.TST2_TOTAL10TO14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M5TO9
        '
        Me.TST2_M5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M5TO9.BackColor = System.Drawing.Color.White
        Me.TST2_M5TO9.Location = New System.Drawing.Point(1349, 417)
        Me.TST2_M5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M5TO9.MaxLength = 20
        Me.TST2_M5TO9.Name = "TST2_M5TO9"
        Me.TST2_M5TO9.ReadOnly = True
        Me.TST2_M5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M5TO9.TabIndex = 45
        Me.TST2_M5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL5TO9
        '
        Me.TST2_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL5TO9.Enabled = False
        Me.TST2_TOTAL5TO9.Location = New System.Drawing.Point(1671, 417)
        Me.TST2_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL5TO9.MaxLength = 20
        Me.TST2_TOTAL5TO9.Name = "TST2_TOTAL5TO9"
        Me.TST2_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL5TO9.TabIndex = 100847
        Me.TST2_TOTAL5TO9.TabStop = False
        Me.TST2_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_M1TO4
        '
        Me.TST2_M1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_M1TO4.BackColor = System.Drawing.Color.White
        Me.TST2_M1TO4.Location = New System.Drawing.Point(1349, 344)
        Me.TST2_M1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_M1TO4.MaxLength = 20
        Me.TST2_M1TO4.Name = "TST2_M1TO4"
        Me.TST2_M1TO4.ReadOnly = True
        Me.TST2_M1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST2_M1TO4.TabIndex = 29
        Me.TST2_M1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTAL1TO4
        '
        Me.TST2_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTAL1TO4.Enabled = False
        Me.TST2_TOTAL1TO4.Location = New System.Drawing.Point(1671, 344)
        Me.TST2_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTAL1TO4.MaxLength = 20
        Me.TST2_TOTAL1TO4.Name = "TST2_TOTAL1TO4"
        Me.TST2_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTAL1TO4.TabIndex = 100848
        Me.TST2_TOTAL1TO4.TabStop = False
        Me.TST2_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_ML1
        '
        Me.TST2_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_ML1.BackColor = System.Drawing.Color.White
        Me.TST2_ML1.Location = New System.Drawing.Point(1349, 271)
        Me.TST2_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_ML1.MaxLength = 20
        Me.TST2_ML1.Name = "TST2_ML1"
        Me.TST2_ML1.ReadOnly = True
        Me.TST2_ML1.Size = New System.Drawing.Size(138, 38)
        Me.TST2_ML1.TabIndex = 13
        Me.TST2_ML1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TST2_TOTALL1
        '
        Me.TST2_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TST2_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.TST2_TOTALL1.Enabled = False
        Me.TST2_TOTALL1.Location = New System.Drawing.Point(1671, 271)
        Me.TST2_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.TST2_TOTALL1.MaxLength = 20
        Me.TST2_TOTALL1.Name = "TST2_TOTALL1"
        Me.TST2_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.TST2_TOTALL1.TabIndex = 100851
        Me.TST2_TOTALL1.TabStop = False
        Me.TST2_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M15TO19
        '
        Me.POS2_M15TO19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M15TO19.BackColor = System.Drawing.Color.White
        Me.POS2_M15TO19.Location = New System.Drawing.Point(1853, 563)
        Me.POS2_M15TO19.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M15TO19.MaxLength = 20
        Me.POS2_M15TO19.Name = "POS2_M15TO19"
        Me.POS2_M15TO19.ReadOnly = True
        Me.POS2_M15TO19.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M15TO19.TabIndex = 79
        Me.POS2_M15TO19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTALL1
        '
        Me.POS2_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTALL1.Enabled = False
        Me.POS2_TOTALL1.Location = New System.Drawing.Point(2175, 271)
        Me.POS2_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTALL1.MaxLength = 20
        Me.POS2_TOTALL1.Name = "POS2_TOTALL1"
        Me.POS2_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTALL1.TabIndex = 100893
        Me.POS2_TOTALL1.TabStop = False
        Me.POS2_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M25TO29
        '
        Me.POS2_M25TO29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M25TO29.BackColor = System.Drawing.Color.White
        Me.POS2_M25TO29.Location = New System.Drawing.Point(1853, 709)
        Me.POS2_M25TO29.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M25TO29.MaxLength = 20
        Me.POS2_M25TO29.Name = "POS2_M25TO29"
        Me.POS2_M25TO29.ReadOnly = True
        Me.POS2_M25TO29.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M25TO29.TabIndex = 111
        Me.POS2_M25TO29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL1TO4
        '
        Me.POS2_TOTAL1TO4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL1TO4.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL1TO4.Enabled = False
        Me.POS2_TOTAL1TO4.Location = New System.Drawing.Point(2175, 344)
        Me.POS2_TOTAL1TO4.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL1TO4.MaxLength = 20
        Me.POS2_TOTAL1TO4.Name = "POS2_TOTAL1TO4"
        Me.POS2_TOTAL1TO4.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL1TO4.TabIndex = 100883
        Me.POS2_TOTAL1TO4.TabStop = False
        Me.POS2_TOTAL1TO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M35TO39
        '
        Me.POS2_M35TO39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M35TO39.BackColor = System.Drawing.Color.White
        Me.POS2_M35TO39.Location = New System.Drawing.Point(1853, 855)
        Me.POS2_M35TO39.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M35TO39.MaxLength = 20
        Me.POS2_M35TO39.Name = "POS2_M35TO39"
        Me.POS2_M35TO39.ReadOnly = True
        Me.POS2_M35TO39.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M35TO39.TabIndex = 143
        Me.POS2_M35TO39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL5TO9
        '
        Me.POS2_TOTAL5TO9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL5TO9.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL5TO9.Enabled = False
        Me.POS2_TOTAL5TO9.Location = New System.Drawing.Point(2175, 417)
        Me.POS2_TOTAL5TO9.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL5TO9.MaxLength = 20
        Me.POS2_TOTAL5TO9.Name = "POS2_TOTAL5TO9"
        Me.POS2_TOTAL5TO9.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL5TO9.TabIndex = 100886
        Me.POS2_TOTAL5TO9.TabStop = False
        Me.POS2_TOTAL5TO9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F20TO24
        '
        Me.POS2_F20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F20TO24.BackColor = System.Drawing.Color.White
        Me.POS2_F20TO24.Location = New System.Drawing.Point(2014, 636)
        Me.POS2_F20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F20TO24.MaxLength = 20
        Me.POS2_F20TO24.Name = "POS2_F20TO24"
        Me.POS2_F20TO24.ReadOnly = True
        Me.POS2_F20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F20TO24.TabIndex = 96
        Me.POS2_F20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL20TO24
        '
        Me.POS2_TOTAL20TO24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL20TO24.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL20TO24.Enabled = False
        Me.POS2_TOTAL20TO24.Location = New System.Drawing.Point(2175, 636)
        Me.POS2_TOTAL20TO24.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL20TO24.MaxLength = 20
        Me.POS2_TOTAL20TO24.Name = "POS2_TOTAL20TO24"
        Me.POS2_TOTAL20TO24.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL20TO24.TabIndex = 100882
        Me.POS2_TOTAL20TO24.TabStop = False
        Me.POS2_TOTAL20TO24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F30TO34
        '
        Me.POS2_F30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F30TO34.BackColor = System.Drawing.Color.White
        Me.POS2_F30TO34.Location = New System.Drawing.Point(2014, 782)
        Me.POS2_F30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F30TO34.MaxLength = 20
        Me.POS2_F30TO34.Name = "POS2_F30TO34"
        Me.POS2_F30TO34.ReadOnly = True
        Me.POS2_F30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F30TO34.TabIndex = 128
        Me.POS2_F30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL30TO34
        '
        Me.POS2_TOTAL30TO34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL30TO34.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL30TO34.Enabled = False
        Me.POS2_TOTAL30TO34.Location = New System.Drawing.Point(2175, 782)
        Me.POS2_TOTAL30TO34.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL30TO34.MaxLength = 20
        Me.POS2_TOTAL30TO34.Name = "POS2_TOTAL30TO34"
    End Sub
End Class
