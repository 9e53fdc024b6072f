Partial Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        '
        'Label149
        '
        Me.Label149.Size = New System.Drawing.Size(370, 40)
        Me.Label149.TabIndex = 4
        Me.Label149.Text = "HIV disease resulting in cancer"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OtherDiseasesDeath_FTotal
        '
        Me.OtherDiseasesDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherDiseasesDeath_FTotal.Location = New System.Drawing.Point(448, 795)
        Me.OtherDiseasesDeath_FTotal.Name = "OtherDiseasesDeath_FTotal"
        Me.OtherDiseasesDeath_FTotal.ReadOnly = True
        Me.OtherDiseasesDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_FTotal.TabIndex = 6185
        Me.OtherDiseasesDeath_FTotal.TabStop = False
        Me.OtherDiseasesDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_FLT1
        '
        Me.TBDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_FLT1.Location = New System.Drawing.Point(519, 672)
        Me.TBDeath_FLT1.Name = "TBDeath_FLT1"
        Me.TBDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_FLT1.TabIndex = 354
        Me.TBDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F1to4
        '
        Me.TBDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F1to4.Location = New System.Drawing.Point(590, 672)
        Me.TBDeath_F1to4.Name = "TBDeath_F1to4"
        Me.TBDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F1to4.TabIndex = 355
        Me.TBDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F50Plus
        '
        Me.RegularAttend_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F50Plus.Location = New System.Drawing.Point(1300, 282)
        Me.RegularAttend_F50Plus.Name = "RegularAttend_F50Plus"
        Me.RegularAttend_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F50Plus.TabIndex = 149
        Me.RegularAttend_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F5to9
        '
        Me.RegularAttend_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F5to9.Location = New System.Drawing.Point(661, 282)
        Me.RegularAttend_F5to9.Name = "RegularAttend_F5to9"
        Me.RegularAttend_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F5to9.TabIndex = 140
        Me.RegularAttend_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_Total
        '
        Me.OtherDiseasesDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OtherDiseasesDeath_Total.Location = New System.Drawing.Point(377, 795)
        Me.OtherDiseasesDeath_Total.Name = "OtherDiseasesDeath_Total"
        Me.OtherDiseasesDeath_Total.ReadOnly = True
        Me.OtherDiseasesDeath_Total.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_Total.TabIndex = 6184
        Me.OtherDiseasesDeath_Total.TabStop = False
        Me.OtherDiseasesDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F1to4
        '
        Me.RegularAttend_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F1to4.Location = New System.Drawing.Point(590, 282)
        Me.RegularAttend_F1to4.Name = "RegularAttend_F1to4"
        Me.RegularAttend_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F1to4.TabIndex = 139
        Me.RegularAttend_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_MTotal
        '
        Me.TBDeath_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBDeath_MTotal.Location = New System.Drawing.Point(1371, 672)
        Me.TBDeath_MTotal.Name = "TBDeath_MTotal"
        Me.TBDeath_MTotal.ReadOnly = True
        Me.TBDeath_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_MTotal.TabIndex = 366
        Me.TBDeath_MTotal.TabStop = False
        Me.TBDeath_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_FLT1
        '
        Me.RegularAttend_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_FLT1.Location = New System.Drawing.Point(519, 282)
        Me.RegularAttend_FLT1.Name = "RegularAttend_FLT1"
        Me.RegularAttend_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_FLT1.TabIndex = 138
        Me.RegularAttend_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_FTotal
        '
        Me.TBDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBDeath_FTotal.Location = New System.Drawing.Point(448, 672)
        Me.TBDeath_FTotal.Name = "TBDeath_FTotal"
        Me.TBDeath_FTotal.ReadOnly = True
        Me.TBDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_FTotal.TabIndex = 353
        Me.TBDeath_FTotal.TabStop = False
        Me.TBDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_F5to9
        '
        Me.CancerDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_F5to9.Location = New System.Drawing.Point(661, 713)
        Me.CancerDeath_F5to9.Name = "CancerDeath_F5to9"
        Me.CancerDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_F5to9.TabIndex = 7192
        Me.CancerDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_Total
        '
        Me.RegularAttend_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegularAttend_Total.Location = New System.Drawing.Point(377, 282)
        Me.RegularAttend_Total.Name = "RegularAttend_Total"
        Me.RegularAttend_Total.ReadOnly = True
        Me.RegularAttend_Total.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_Total.TabIndex = 136
        Me.RegularAttend_Total.TabStop = False
        Me.RegularAttend_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_Total
        '
        Me.TBDeath_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBDeath_Total.Location = New System.Drawing.Point(377, 672)
        Me.TBDeath_Total.Name = "TBDeath_Total"
        Me.TBDeath_Total.ReadOnly = True
        Me.TBDeath_Total.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_Total.TabIndex = 352
        Me.TBDeath_Total.TabStop = False
        Me.TBDeath_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M5to9
        '
        Me.PromiseToCome_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M5to9.Location = New System.Drawing.Point(1584, 241)
        Me.PromiseToCome_M5to9.Name = "PromiseToCome_M5to9"
        Me.PromiseToCome_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M5to9.TabIndex = 126
        Me.PromiseToCome_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_MLT1
        '
        Me.PromiseToCome_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_MLT1.Location = New System.Drawing.Point(1442, 241)
        Me.PromiseToCome_MLT1.Name = "PromiseToCome_MLT1"
        Me.PromiseToCome_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_MLT1.TabIndex = 124
        Me.PromiseToCome_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_FLT1
        '
        Me.CancerDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_FLT1.Location = New System.Drawing.Point(519, 713)
        Me.CancerDeath_FLT1.Name = "CancerDeath_FLT1"
        Me.CancerDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_FLT1.TabIndex = 381
        Me.CancerDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_MTotal
        '
        Me.PromiseToCome_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PromiseToCome_MTotal.Location = New System.Drawing.Point(1371, 241)
        Me.PromiseToCome_MTotal.Name = "PromiseToCome_MTotal"
        Me.PromiseToCome_MTotal.ReadOnly = True
        Me.PromiseToCome_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_MTotal.TabIndex = 123
        Me.PromiseToCome_MTotal.TabStop = False
        Me.PromiseToCome_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F5to9
        '
        Me.PromiseToCome_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F5to9.Location = New System.Drawing.Point(661, 241)
        Me.PromiseToCome_F5to9.Name = "PromiseToCome_F5to9"
        Me.PromiseToCome_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F5to9.TabIndex = 113
        Me.PromiseToCome_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label151.Location = New System.Drawing.Point(1, 786)
        Me.Label151.Margin = New System.Windows.Forms.Padding(0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(370, 40)
        Me.Label151.TabIndex = 139
        Me.Label151.Text = "Other HIV disease, resulting in other diseases or conditions leading to death"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PromiseToCome_FLT1
        '
        Me.PromiseToCome_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_FLT1.Location = New System.Drawing.Point(519, 241)
        Me.PromiseToCome_FLT1.Name = "PromiseToCome_FLT1"
        Me.PromiseToCome_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_FLT1.TabIndex = 111
        Me.PromiseToCome_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(1582, 622)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(64, 40)
        Me.Label169.TabIndex = 131
        Me.Label169.Text = "5-9 years"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(1511, 622)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(64, 40)
        Me.Label170.TabIndex = 130
        Me.Label170.Text = "1-4 years"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancerDeath_FTotal
        '
        Me.CancerDeath_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancerDeath_FTotal.Location = New System.Drawing.Point(448, 713)
        Me.CancerDeath_FTotal.Name = "CancerDeath_FTotal"
        Me.CancerDeath_FTotal.ReadOnly = True
        Me.CancerDeath_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_FTotal.TabIndex = 380
        Me.CancerDeath_FTotal.TabStop = False
        Me.CancerDeath_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(1440, 622)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(64, 40)
        Me.Label171.TabIndex = 129
        Me.Label171.Text = "<1 year"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(1298, 622)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(44, 36)
        Me.Label172.TabIndex = 127
        Me.Label172.Text = "50+ years"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(659, 622)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(44, 36)
        Me.Label173.TabIndex = 126
        Me.Label173.Text = "5-9 years"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Blue
        Me.Label174.Location = New System.Drawing.Point(588, 622)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(44, 36)
        Me.Label174.TabIndex = 22
        Me.Label174.Text = "1-4 years"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label175, 13)
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(1366, 601)
        Me.Label175.Margin = New System.Windows.Forms.Padding(0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(984, 20)
        Me.Label175.TabIndex = 3
        Me.Label175.Text = "Males"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(517, 622)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(57, 18)
        Me.Label176.TabIndex = 21
        Me.Label176.Text = "<1 year"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label177, 13)
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(443, 601)
        Me.Label177.Margin = New System.Windows.Forms.Padding(0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(922, 20)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "Females"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(446, 622)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(64, 40)
        Me.Label178.TabIndex = 125
        Me.Label178.Text = "Total"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(372, 601)
        Me.Label179.Margin = New System.Windows.Forms.Padding(0)
        Me.Label179.Name = "Label179"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label179, 2)
        Me.Label179.Size = New System.Drawing.Size(70, 61)
        Me.Label179.TabIndex = 25
        Me.Label179.Text = "Total"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(1369, 622)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(64, 40)
        Me.Label180.TabIndex = 128
        Me.Label180.Text = "Total"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PromiseToCome_Total
        '
        Me.PromiseToCome_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PromiseToCome_Total.Location = New System.Drawing.Point(377, 241)
        Me.PromiseToCome_Total.Name = "PromiseToCome_Total"
        Me.PromiseToCome_Total.ReadOnly = True
        Me.PromiseToCome_Total.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_Total.TabIndex = 109
        Me.PromiseToCome_Total.TabStop = False
        Me.PromiseToCome_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M5to9
        '
        Me.SelfTO_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M5to9.BackColor = System.Drawing.Color.White
        Me.SelfTO_M5to9.Location = New System.Drawing.Point(1584, 200)
        Me.SelfTO_M5to9.Name = "SelfTO_M5to9"
        Me.SelfTO_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M5to9.TabIndex = 99
        Me.SelfTO_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F5to9
        '
        Me.SelfTO_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F5to9.BackColor = System.Drawing.Color.White
        Me.SelfTO_F5to9.Location = New System.Drawing.Point(661, 200)
        Me.SelfTO_F5to9.Name = "SelfTO_F5to9"
        Me.SelfTO_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F5to9.TabIndex = 86
        Me.SelfTO_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_FTotal
        '
        Me.SelfTO_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelfTO_FTotal.Location = New System.Drawing.Point(448, 200)
        Me.SelfTO_FTotal.Name = "SelfTO_FTotal"
        Me.SelfTO_FTotal.ReadOnly = True
        Me.SelfTO_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_FTotal.TabIndex = 83
        Me.SelfTO_FTotal.TabStop = False
        Me.SelfTO_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_Total
        '
        Me.SelfTO_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelfTO_Total.Location = New System.Drawing.Point(377, 200)
        Me.SelfTO_Total.Name = "SelfTO_Total"
        Me.SelfTO_Total.ReadOnly = True
        Me.SelfTO_Total.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_Total.TabIndex = 82
        Me.SelfTO_Total.TabStop = False
        Me.SelfTO_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_Total
        '
        Me.ConfirmTO_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ConfirmTO_Total.Location = New System.Drawing.Point(377, 118)
        Me.ConfirmTO_Total.Name = "ConfirmTO_Total"
        Me.ConfirmTO_Total.ReadOnly = True
        Me.ConfirmTO_Total.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_Total.TabIndex = 28
        Me.ConfirmTO_Total.TabStop = False
        Me.ConfirmTO_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M1to4
        '
        Me.NetLoss_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M1to4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M1to4.Location = New System.Drawing.Point(1513, 77)
        Me.NetLoss_M1to4.Name = "NetLoss_M1to4"
        Me.NetLoss_M1to4.ReadOnly = True
        Me.NetLoss_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M1to4.TabIndex = 17
        Me.NetLoss_M1to4.TabStop = False
        Me.NetLoss_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_MLT1
        '
        Me.NetLoss_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_MLT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_MLT1.Location = New System.Drawing.Point(1442, 77)
        Me.NetLoss_MLT1.Name = "NetLoss_MLT1"
        Me.NetLoss_MLT1.ReadOnly = True
        Me.NetLoss_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_MLT1.TabIndex = 16
        Me.NetLoss_MLT1.TabStop = False
        Me.NetLoss_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F1to4
        '
        Me.ConfirmTO_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F1to4.Location = New System.Drawing.Point(590, 118)
        Me.ConfirmTO_F1to4.Name = "ConfirmTO_F1to4"
        Me.ConfirmTO_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F1to4.TabIndex = 31
        Me.ConfirmTO_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F50Plus
        '
        Me.ConfirmTO_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F50Plus.Location = New System.Drawing.Point(1300, 118)
        Me.ConfirmTO_F50Plus.Name = "ConfirmTO_F50Plus"
        Me.ConfirmTO_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F50Plus.TabIndex = 41
        Me.ConfirmTO_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_FTotal
        '
        Me.PromiseToCome_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PromiseToCome_FTotal.Location = New System.Drawing.Point(448, 241)
        Me.PromiseToCome_FTotal.Name = "PromiseToCome_FTotal"
        Me.PromiseToCome_FTotal.ReadOnly = True
        Me.PromiseToCome_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_FTotal.TabIndex = 110
        Me.PromiseToCome_FTotal.TabStop = False
        Me.PromiseToCome_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F50Plus
        '
        Me.SelfTO_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F50Plus.BackColor = System.Drawing.Color.White
        Me.SelfTO_F50Plus.Location = New System.Drawing.Point(1300, 200)
        Me.SelfTO_F50Plus.Name = "SelfTO_F50Plus"
        Me.SelfTO_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F50Plus.TabIndex = 95
        Me.SelfTO_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F50Plus
        '
        Me.PromiseToCome_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F50Plus.Location = New System.Drawing.Point(1300, 241)
        Me.PromiseToCome_F50Plus.Name = "PromiseToCome_F50Plus"
        Me.PromiseToCome_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F50Plus.TabIndex = 122
        Me.PromiseToCome_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F1to4
        '
        Me.PromiseToCome_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F1to4.Location = New System.Drawing.Point(590, 241)
        Me.PromiseToCome_F1to4.Name = "PromiseToCome_F1to4"
        Me.PromiseToCome_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F1to4.TabIndex = 112
        Me.PromiseToCome_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_FTotal
        '
        Me.RegularAttend_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegularAttend_FTotal.Location = New System.Drawing.Point(448, 282)
        Me.RegularAttend_FTotal.Name = "RegularAttend_FTotal"
        Me.RegularAttend_FTotal.ReadOnly = True
        Me.RegularAttend_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_FTotal.TabIndex = 137
        Me.RegularAttend_FTotal.TabStop = False
        Me.RegularAttend_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label181.Location = New System.Drawing.Point(4, 68)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(364, 40)
        Me.Label181.TabIndex = 2
        Me.Label181.Text = "Total Net loss"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfirmTO_MTotal
        '
        Me.ConfirmTO_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ConfirmTO_MTotal.Location = New System.Drawing.Point(1371, 118)
        Me.ConfirmTO_MTotal.Name = "ConfirmTO_MTotal"
        Me.ConfirmTO_MTotal.ReadOnly = True
        Me.ConfirmTO_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_MTotal.TabIndex = 42
        Me.ConfirmTO_MTotal.TabStop = False
        Me.ConfirmTO_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Me.Label182.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label182.Location = New System.Drawing.Point(4, 109)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(364, 40)
        Me.Label182.TabIndex = 4
        Me.Label182.Text = "Confirmed Transfer Out (TO status is confirmed at the destination facility)"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label184.ForeColor = System.Drawing.Color.Blue
        Me.Label184.Location = New System.Drawing.Point(4, 191)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(364, 40)
        Me.Label184.TabIndex = 5
        Me.Label184.Text = "Self Transfer (Previously undocumented patient transfer)"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NetLoss_Total
        '
        Me.NetLoss_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_Total.Location = New System.Drawing.Point(377, 77)
        Me.NetLoss_Total.Name = "NetLoss_Total"
        Me.NetLoss_Total.ReadOnly = True
        Me.NetLoss_Total.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_Total.TabIndex = 1
        Me.NetLoss_Total.TabStop = False
        Me.NetLoss_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_FTotal
        '
        Me.NetLoss_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_FTotal.Location = New System.Drawing.Point(448, 77)
        Me.NetLoss_FTotal.Name = "NetLoss_FTotal"
        Me.NetLoss_FTotal.ReadOnly = True
        Me.NetLoss_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_FTotal.TabIndex = 2
        Me.NetLoss_FTotal.TabStop = False
        Me.NetLoss_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_FLT1
        '
        Me.NetLoss_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_FLT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_FLT1.Location = New System.Drawing.Point(519, 77)
        Me.NetLoss_FLT1.Name = "NetLoss_FLT1"
        Me.NetLoss_FLT1.ReadOnly = True
        Me.NetLoss_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_FLT1.TabIndex = 3
        Me.NetLoss_FLT1.TabStop = False
        Me.NetLoss_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F50Plus
        '
        Me.NetLoss_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F50Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F50Plus.Location = New System.Drawing.Point(1300, 77)
        Me.NetLoss_F50Plus.Name = "NetLoss_F50Plus"
        Me.NetLoss_F50Plus.ReadOnly = True
        Me.NetLoss_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F50Plus.TabIndex = 14
        Me.NetLoss_F50Plus.TabStop = False
        Me.NetLoss_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F1to4
        '
        Me.NetLoss_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F1to4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F1to4.Location = New System.Drawing.Point(590, 77)
        Me.NetLoss_F1to4.Name = "NetLoss_F1to4"
        Me.NetLoss_F1to4.ReadOnly = True
        Me.NetLoss_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F1to4.TabIndex = 5
        Me.NetLoss_F1to4.TabStop = False
        Me.NetLoss_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_F5to9
        '
        Me.NetLoss_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_F5to9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_F5to9.Location = New System.Drawing.Point(661, 77)
        Me.NetLoss_F5to9.Name = "NetLoss_F5to9"
        Me.NetLoss_F5to9.ReadOnly = True
        Me.NetLoss_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_F5to9.TabIndex = 7003
        Me.NetLoss_F5to9.TabStop = False
        Me.NetLoss_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(372, 1)
        Me.Label185.Margin = New System.Windows.Forms.Padding(0)
        Me.Label185.Name = "Label185"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label185, 2)
        Me.Label185.Size = New System.Drawing.Size(70, 66)
        Me.Label185.TabIndex = 25
        Me.Label185.Text = "Total"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label186, 13)
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(446, 1)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(916, 25)
        Me.Label186.TabIndex = 0
        Me.Label186.Text = "Female"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label187, 13)
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(1366, 1)
        Me.Label187.Margin = New System.Windows.Forms.Padding(0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(984, 25)
        Me.Label187.TabIndex = 3
        Me.Label187.Text = "Male"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(588, 27)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(64, 40)
        Me.Label188.TabIndex = 22
        Me.Label188.Text = "1-4 years"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(517, 27)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(64, 40)
        Me.Label189.TabIndex = 21
        Me.Label189.Text = "<1 year"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(446, 27)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(64, 40)
        Me.Label190.TabIndex = 125
        Me.Label190.Text = "Total"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(659, 27)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(64, 40)
        Me.Label191.TabIndex = 126
        Me.Label191.Text = "5-9 years"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(1298, 27)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(64, 40)
        Me.Label192.TabIndex = 127
        Me.Label192.Text = "50+ years"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(1369, 27)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(64, 40)
        Me.Label193.TabIndex = 128
        Me.Label193.Text = "Total"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(1440, 27)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(64, 40)
        Me.Label194.TabIndex = 129
        Me.Label194.Text = "<1 year"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Blue
        Me.Label200.Location = New System.Drawing.Point(1511, 27)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(64, 40)
        Me.Label200.TabIndex = 130
        Me.Label200.Text = "1-4 years"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Blue
        Me.Label201.Location = New System.Drawing.Point(1582, 27)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(64, 40)
        Me.Label201.TabIndex = 131
        Me.Label201.Text = "5-9 years"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelfTO_MTotal
        '
        Me.SelfTO_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelfTO_MTotal.Location = New System.Drawing.Point(1371, 200)
        Me.SelfTO_MTotal.Name = "SelfTO_MTotal"
        Me.SelfTO_MTotal.ReadOnly = True
        Me.SelfTO_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_MTotal.TabIndex = 96
        Me.SelfTO_MTotal.TabStop = False
        Me.SelfTO_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_MLT1
        '
        Me.ConfirmTO_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_MLT1.Location = New System.Drawing.Point(1442, 118)
        Me.ConfirmTO_MLT1.Name = "ConfirmTO_MLT1"
        Me.ConfirmTO_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_MLT1.TabIndex = 43
        Me.ConfirmTO_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_MLT1
        '
        Me.SelfTO_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_MLT1.BackColor = System.Drawing.Color.White
        Me.SelfTO_MLT1.Location = New System.Drawing.Point(1442, 200)
        Me.SelfTO_MLT1.Name = "SelfTO_MLT1"
        Me.SelfTO_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_MLT1.TabIndex = 97
        Me.SelfTO_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M5to9
        '
        Me.ConfirmTO_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M5to9.Location = New System.Drawing.Point(1584, 118)
        Me.ConfirmTO_M5to9.Name = "ConfirmTO_M5to9"
        Me.ConfirmTO_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M5to9.TabIndex = 45
        Me.ConfirmTO_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label204.Location = New System.Drawing.Point(4, 232)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(364, 40)
        Me.Label204.TabIndex = 109
        Me.Label204.Text = "Promise To Come"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label205.Location = New System.Drawing.Point(4, 273)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(364, 40)
        Me.Label205.TabIndex = 134
        Me.Label205.Text = "Regularly Attending"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label206.Location = New System.Drawing.Point(4, 314)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(364, 40)
        Me.Label206.TabIndex = 135
        Me.Label206.Text = "Returned Back"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label207.Location = New System.Drawing.Point(4, 396)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(364, 40)
        Me.Label207.TabIndex = 138
        Me.Label207.Text = "Not HIV+"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label208.ForeColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(4, 437)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(364, 40)
        Me.Label208.TabIndex = 137
        Me.Label208.Text = "Death"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label209.Location = New System.Drawing.Point(4, 478)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(364, 40)
        Me.Label209.TabIndex = 136
        Me.Label209.Text = "Registered As New"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label210.ForeColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(4, 519)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(364, 40)
        Me.Label210.TabIndex = 139
        Me.Label210.Text = "Not Tracked (Did not attempt to trace patient)"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfirmTO_FLT1
        '
        Me.ConfirmTO_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_FLT1.Location = New System.Drawing.Point(519, 118)
        Me.ConfirmTO_FLT1.Name = "ConfirmTO_FLT1"
        Me.ConfirmTO_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_FLT1.TabIndex = 30
        Me.ConfirmTO_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_FTotal
        '
        Me.ConfirmTO_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ConfirmTO_FTotal.Location = New System.Drawing.Point(448, 118)
        Me.ConfirmTO_FTotal.Name = "ConfirmTO_FTotal"
        Me.ConfirmTO_FTotal.ReadOnly = True
        Me.ConfirmTO_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_FTotal.TabIndex = 29
        Me.ConfirmTO_FTotal.TabStop = False
        Me.ConfirmTO_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F5to9
        '
        Me.ConfirmTO_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F5to9.Location = New System.Drawing.Point(661, 118)
        Me.ConfirmTO_F5to9.Name = "ConfirmTO_F5to9"
        Me.ConfirmTO_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F5to9.TabIndex = 32
        Me.ConfirmTO_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReturnBack_Total
        '
        Me.ReturnBack_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReturnBack_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReturnBack_Total.Location = New System.Drawing.Point(377, 323)
        Me.ReturnBack_Total.Name = "ReturnBack_Total"
        Me.ReturnBack_Total.ReadOnly = True
        Me.ReturnBack_Total.Size = New System.Drawing.Size(60, 22)
        Me.ReturnBack_Total.TabIndex = 163
        Me.ReturnBack_Total.TabStop = False
        Me.ReturnBack_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_MTotal
        '
        Me.NetLoss_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_MTotal.Location = New System.Drawing.Point(1371, 77)
        Me.NetLoss_MTotal.Name = "NetLoss_MTotal"
        Me.NetLoss_MTotal.ReadOnly = True
        Me.NetLoss_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_MTotal.TabIndex = 15
        Me.NetLoss_MTotal.TabStop = False
        Me.NetLoss_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_Total
        '
        Me.NotHIVPos_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotHIVPos_Total.Location = New System.Drawing.Point(377, 405)
        Me.NotHIVPos_Total.Name = "NotHIVPos_Total"
        Me.NotHIVPos_Total.ReadOnly = True
        Me.NotHIVPos_Total.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_Total.TabIndex = 217
        Me.NotHIVPos_Total.TabStop = False
        Me.NotHIVPos_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_MTotal
        '
        Me.RegisteredAsNew_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegisteredAsNew_MTotal.Location = New System.Drawing.Point(1371, 487)
        Me.RegisteredAsNew_MTotal.Name = "RegisteredAsNew_MTotal"
        Me.RegisteredAsNew_MTotal.ReadOnly = True
        Me.RegisteredAsNew_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_MTotal.TabIndex = 285
        Me.RegisteredAsNew_MTotal.TabStop = False
        Me.RegisteredAsNew_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_Total
        '
        Me.NotTracked_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotTracked_Total.Location = New System.Drawing.Point(377, 528)
        Me.NotTracked_Total.Name = "NotTracked_Total"
        Me.NotTracked_Total.ReadOnly = True
        Me.NotTracked_Total.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_Total.TabIndex = 298
        Me.NotTracked_Total.TabStop = False
        Me.NotTracked_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M1to4
        '
        Me.ConfirmTO_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M1to4.Location = New System.Drawing.Point(1513, 118)
        Me.ConfirmTO_M1to4.Name = "ConfirmTO_M1to4"
        Me.ConfirmTO_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M1to4.TabIndex = 44
        Me.ConfirmTO_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label212.Location = New System.Drawing.Point(1, 1)
        Me.Label212.Margin = New System.Windows.Forms.Padding(0)
        Me.Label212.Name = "Label212"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label212, 2)
        Me.Label212.Size = New System.Drawing.Size(370, 66)
        Me.Label212.TabIndex = 245
        '
        'NotHIVPos_FTotal
        '
        Me.NotHIVPos_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotHIVPos_FTotal.Location = New System.Drawing.Point(448, 405)
        Me.NotHIVPos_FTotal.Name = "NotHIVPos_FTotal"
        Me.NotHIVPos_FTotal.ReadOnly = True
        Me.NotHIVPos_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_FTotal.TabIndex = 218
        Me.NotHIVPos_FTotal.TabStop = False
        Me.NotHIVPos_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_FLT1
        '
        Me.NotHIVPos_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_FLT1.Location = New System.Drawing.Point(519, 405)
        Me.NotHIVPos_FLT1.Name = "NotHIVPos_FLT1"
        Me.NotHIVPos_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_FLT1.TabIndex = 219
        Me.NotHIVPos_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Blue
        Me.Label213.Location = New System.Drawing.Point(4, 560)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(364, 40)
        Me.Label213.TabIndex = 290
        Me.Label213.Text = "Unable To Locate (Wrong Mapcue) (Traced patient (Unable to locate))"
        '
        'OptOut_Total
        '
        Me.OptOut_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOut_Total.Location = New System.Drawing.Point(377, 364)
        Me.OptOut_Total.Name = "OptOut_Total"
        Me.OptOut_Total.ReadOnly = True
        Me.OptOut_Total.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_Total.TabIndex = 190
        Me.OptOut_Total.TabStop = False
        Me.OptOut_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_FTotal
        '
        Me.OptOut_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOut_FTotal.Location = New System.Drawing.Point(448, 364)
        Me.OptOut_FTotal.Name = "OptOut_FTotal"
        Me.OptOut_FTotal.ReadOnly = True
        Me.OptOut_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_FTotal.TabIndex = 191
        Me.OptOut_FTotal.TabStop = False
        Me.OptOut_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_FLT1
        '
        Me.OptOut_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_FLT1.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_FLT1.Location = New System.Drawing.Point(519, 364)
        Me.OptOut_FLT1.Name = "OptOut_FLT1"
        Me.OptOut_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_FLT1.TabIndex = 192
        Me.OptOut_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F1to4
        '
        Me.OptOut_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_F1to4.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_F1to4.Location = New System.Drawing.Point(590, 364)
        Me.OptOut_F1to4.Name = "OptOut_F1to4"
        Me.OptOut_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_F1to4.TabIndex = 193
        Me.OptOut_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F5to9
        '
        Me.OptOut_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_F5to9.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_F5to9.Location = New System.Drawing.Point(661, 364)
        Me.OptOut_F5to9.Name = "OptOut_F5to9"
        Me.OptOut_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_F5to9.TabIndex = 194
        Me.OptOut_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_F50Plus
        '
        Me.OptOut_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_F50Plus.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_F50Plus.Location = New System.Drawing.Point(1300, 364)
        Me.OptOut_F50Plus.Name = "OptOut_F50Plus"
        Me.OptOut_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_F50Plus.TabIndex = 203
        Me.OptOut_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_MTotal
        '
        Me.OptOut_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_MTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOut_MTotal.Location = New System.Drawing.Point(1371, 364)
        Me.OptOut_MTotal.Name = "OptOut_MTotal"
        Me.OptOut_MTotal.ReadOnly = True
        Me.OptOut_MTotal.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_MTotal.TabIndex = 204
        Me.OptOut_MTotal.TabStop = False
        Me.OptOut_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_MLT1
        '
        Me.OptOut_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_MLT1.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_MLT1.Location = New System.Drawing.Point(1442, 364)
        Me.OptOut_MLT1.Name = "OptOut_MLT1"
        Me.OptOut_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_MLT1.TabIndex = 205
        Me.OptOut_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M1to4
        '
        Me.OptOut_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M1to4.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_M1to4.Location = New System.Drawing.Point(1513, 364)
        Me.OptOut_M1to4.Name = "OptOut_M1to4"
        Me.OptOut_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M1to4.TabIndex = 206
        Me.OptOut_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M5to9
        '
        Me.OptOut_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M5to9.BackColor = System.Drawing.SystemColors.Window
        Me.OptOut_M5to9.Location = New System.Drawing.Point(1584, 364)
        Me.OptOut_M5to9.Name = "OptOut_M5to9"
        Me.OptOut_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M5to9.TabIndex = 207
        Me.OptOut_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
