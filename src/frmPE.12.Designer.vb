Partial Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'PE260
        '
        Me.PE260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE260.Location = New System.Drawing.Point(788, 585)
        Me.PE260.Margin = New System.Windows.Forms.Padding(4)
        Me.PE260.Name = "PE260"
        Me.PE260.ReadOnly = True
        Me.PE260.Size = New System.Drawing.Size(57, 23)
        Me.PE260.TabIndex = 3260
        Me.PE260.TabStop = False
        Me.PE260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE206
        '
        Me.PE206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE206.Location = New System.Drawing.Point(512, 519)
        Me.PE206.Margin = New System.Windows.Forms.Padding(4)
        Me.PE206.Name = "PE206"
        Me.PE206.Size = New System.Drawing.Size(57, 23)
        Me.PE206.TabIndex = 3206
        Me.PE206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE231
        '
        Me.PE231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE231.Location = New System.Drawing.Point(512, 552)
        Me.PE231.Margin = New System.Windows.Forms.Padding(4)
        Me.PE231.Name = "PE231"
        Me.PE231.Size = New System.Drawing.Size(57, 23)
        Me.PE231.TabIndex = 3231
        Me.PE231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE232
        '
        Me.PE232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE232.Location = New System.Drawing.Point(581, 552)
        Me.PE232.Margin = New System.Windows.Forms.Padding(4)
        Me.PE232.Name = "PE232"
        Me.PE232.Size = New System.Drawing.Size(57, 23)
        Me.PE232.TabIndex = 3232
        Me.PE232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE207
        '
        Me.PE207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE207.Location = New System.Drawing.Point(581, 519)
        Me.PE207.Margin = New System.Windows.Forms.Padding(4)
        Me.PE207.Name = "PE207"
        Me.PE207.Size = New System.Drawing.Size(57, 23)
        Me.PE207.TabIndex = 3207
        Me.PE207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE208
        '
        Me.PE208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE208.Location = New System.Drawing.Point(650, 519)
        Me.PE208.Margin = New System.Windows.Forms.Padding(4)
        Me.PE208.Name = "PE208"
        Me.PE208.Size = New System.Drawing.Size(57, 23)
        Me.PE208.TabIndex = 3208
        Me.PE208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE233
        '
        Me.PE233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE233.Location = New System.Drawing.Point(650, 552)
        Me.PE233.Margin = New System.Windows.Forms.Padding(4)
        Me.PE233.Name = "PE233"
        Me.PE233.Size = New System.Drawing.Size(57, 23)
        Me.PE233.TabIndex = 3233
        Me.PE233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE101
        '
        Me.PE101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE101.Location = New System.Drawing.Point(167, 387)
        Me.PE101.Margin = New System.Windows.Forms.Padding(4)
        Me.PE101.Name = "PE101"
        Me.PE101.ReadOnly = True
        Me.PE101.Size = New System.Drawing.Size(57, 23)
        Me.PE101.TabIndex = 3101
        Me.PE101.TabStop = False
        Me.PE101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE102
        '
        Me.PE102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE102.Location = New System.Drawing.Point(236, 387)
        Me.PE102.Margin = New System.Windows.Forms.Padding(4)
        Me.PE102.Name = "PE102"
        Me.PE102.Size = New System.Drawing.Size(57, 23)
        Me.PE102.TabIndex = 3102
        Me.PE102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE209
        '
        Me.PE209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE209.Location = New System.Drawing.Point(719, 519)
        Me.PE209.Margin = New System.Windows.Forms.Padding(4)
        Me.PE209.Name = "PE209"
        Me.PE209.Size = New System.Drawing.Size(57, 23)
        Me.PE209.TabIndex = 3209
        Me.PE209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE234
        '
        Me.PE234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE234.Location = New System.Drawing.Point(719, 552)
        Me.PE234.Margin = New System.Windows.Forms.Padding(4)
        Me.PE234.Name = "PE234"
        Me.PE234.Size = New System.Drawing.Size(57, 23)
        Me.PE234.TabIndex = 3234
        Me.PE234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE126
        '
        Me.PE126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE126.Location = New System.Drawing.Point(167, 420)
        Me.PE126.Margin = New System.Windows.Forms.Padding(4)
        Me.PE126.Name = "PE126"
        Me.PE126.ReadOnly = True
        Me.PE126.Size = New System.Drawing.Size(57, 23)
        Me.PE126.TabIndex = 3126
        Me.PE126.TabStop = False
        Me.PE126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE151
        '
        Me.PE151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE151.Location = New System.Drawing.Point(167, 453)
        Me.PE151.Margin = New System.Windows.Forms.Padding(4)
        Me.PE151.Name = "PE151"
        Me.PE151.ReadOnly = True
        Me.PE151.Size = New System.Drawing.Size(57, 23)
        Me.PE151.TabIndex = 3151
        Me.PE151.TabStop = False
        Me.PE151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE176
        '
        Me.PE176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE176.Location = New System.Drawing.Point(167, 486)
        Me.PE176.Margin = New System.Windows.Forms.Padding(4)
        Me.PE176.Name = "PE176"
        Me.PE176.ReadOnly = True
        Me.PE176.Size = New System.Drawing.Size(57, 23)
        Me.PE176.TabIndex = 3176
        Me.PE176.TabStop = False
        Me.PE176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE201
        '
        Me.PE201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE201.Location = New System.Drawing.Point(167, 519)
        Me.PE201.Margin = New System.Windows.Forms.Padding(4)
        Me.PE201.Name = "PE201"
        Me.PE201.ReadOnly = True
        Me.PE201.Size = New System.Drawing.Size(57, 23)
        Me.PE201.TabIndex = 3201
        Me.PE201.TabStop = False
        Me.PE201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE226
        '
        Me.PE226.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE226.Location = New System.Drawing.Point(167, 552)
        Me.PE226.Margin = New System.Windows.Forms.Padding(4)
        Me.PE226.Name = "PE226"
        Me.PE226.ReadOnly = True
        Me.PE226.Size = New System.Drawing.Size(57, 23)
        Me.PE226.TabIndex = 3226
        Me.PE226.TabStop = False
        Me.PE226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE251
        '
        Me.PE251.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE251.Location = New System.Drawing.Point(167, 585)
        Me.PE251.Margin = New System.Windows.Forms.Padding(4)
        Me.PE251.Name = "PE251"
        Me.PE251.ReadOnly = True
        Me.PE251.Size = New System.Drawing.Size(57, 23)
        Me.PE251.TabIndex = 3251
        Me.PE251.TabStop = False
        Me.PE251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE252
        '
        Me.PE252.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE252.Location = New System.Drawing.Point(236, 585)
        Me.PE252.Margin = New System.Windows.Forms.Padding(4)
        Me.PE252.Name = "PE252"
        Me.PE252.ReadOnly = True
        Me.PE252.Size = New System.Drawing.Size(57, 23)
        Me.PE252.TabIndex = 3252
        Me.PE252.TabStop = False
        Me.PE252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE253
        '
        Me.PE253.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE253.Location = New System.Drawing.Point(305, 585)
        Me.PE253.Margin = New System.Windows.Forms.Padding(4)
        Me.PE253.Name = "PE253"
        Me.PE253.ReadOnly = True
        Me.PE253.Size = New System.Drawing.Size(57, 23)
        Me.PE253.TabIndex = 3253
        Me.PE253.TabStop = False
        Me.PE253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE227
        '
        Me.PE227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE227.Location = New System.Drawing.Point(236, 552)
        Me.PE227.Margin = New System.Windows.Forms.Padding(4)
        Me.PE227.Name = "PE227"
        Me.PE227.Size = New System.Drawing.Size(57, 23)
        Me.PE227.TabIndex = 3227
        Me.PE227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE228
        '
        Me.PE228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE228.Location = New System.Drawing.Point(305, 552)
        Me.PE228.Margin = New System.Windows.Forms.Padding(4)
        Me.PE228.Name = "PE228"
        Me.PE228.Size = New System.Drawing.Size(57, 23)
        Me.PE228.TabIndex = 3228
        Me.PE228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE202
        '
        Me.PE202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE202.Location = New System.Drawing.Point(236, 519)
        Me.PE202.Margin = New System.Windows.Forms.Padding(4)
        Me.PE202.Name = "PE202"
        Me.PE202.Size = New System.Drawing.Size(57, 23)
        Me.PE202.TabIndex = 3202
        Me.PE202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE203
        '
        Me.PE203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE203.Location = New System.Drawing.Point(305, 519)
        Me.PE203.Margin = New System.Windows.Forms.Padding(4)
        Me.PE203.Name = "PE203"
        Me.PE203.Size = New System.Drawing.Size(57, 23)
        Me.PE203.TabIndex = 3203
        Me.PE203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE177
        '
        Me.PE177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE177.Location = New System.Drawing.Point(236, 486)
        Me.PE177.Margin = New System.Windows.Forms.Padding(4)
        Me.PE177.Name = "PE177"
        Me.PE177.Size = New System.Drawing.Size(57, 23)
        Me.PE177.TabIndex = 3177
        Me.PE177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE178
        '
        Me.PE178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE178.Location = New System.Drawing.Point(305, 486)
        Me.PE178.Margin = New System.Windows.Forms.Padding(4)
        Me.PE178.Name = "PE178"
        Me.PE178.Size = New System.Drawing.Size(57, 23)
        Me.PE178.TabIndex = 3178
        Me.PE178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE152
        '
        Me.PE152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE152.Location = New System.Drawing.Point(236, 453)
        Me.PE152.Margin = New System.Windows.Forms.Padding(4)
        Me.PE152.Name = "PE152"
        Me.PE152.Size = New System.Drawing.Size(53, 23)
        Me.PE152.TabIndex = 3152
        Me.PE152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE153
        '
        Me.PE153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE153.Location = New System.Drawing.Point(305, 453)
        Me.PE153.Margin = New System.Windows.Forms.Padding(4)
        Me.PE153.Name = "PE153"
        Me.PE153.Size = New System.Drawing.Size(57, 23)
        Me.PE153.TabIndex = 3153
        Me.PE153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE127
        '
        Me.PE127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE127.Location = New System.Drawing.Point(236, 420)
        Me.PE127.Margin = New System.Windows.Forms.Padding(4)
        Me.PE127.Name = "PE127"
        Me.PE127.Size = New System.Drawing.Size(57, 23)
        Me.PE127.TabIndex = 3127
        Me.PE127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE103
        '
        Me.PE103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE103.Location = New System.Drawing.Point(305, 387)
        Me.PE103.Margin = New System.Windows.Forms.Padding(4)
        Me.PE103.Name = "PE103"
        Me.PE103.Size = New System.Drawing.Size(57, 23)
        Me.PE103.TabIndex = 3103
        Me.PE103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE128
        '
        Me.PE128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE128.Location = New System.Drawing.Point(305, 420)
        Me.PE128.Margin = New System.Windows.Forms.Padding(4)
        Me.PE128.Name = "PE128"
        Me.PE128.Size = New System.Drawing.Size(57, 23)
        Me.PE128.TabIndex = 3128
        Me.PE128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE035
        '
        Me.PE035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE035.Location = New System.Drawing.Point(788, 288)
        Me.PE035.Margin = New System.Windows.Forms.Padding(4)
        Me.PE035.Name = "PE035"
        Me.PE035.Size = New System.Drawing.Size(57, 23)
        Me.PE035.TabIndex = 3035
        Me.PE035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE037
        '
        Me.PE037.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE037.Location = New System.Drawing.Point(926, 288)
        Me.PE037.Margin = New System.Windows.Forms.Padding(4)
        Me.PE037.Name = "PE037"
        Me.PE037.Size = New System.Drawing.Size(57, 23)
        Me.PE037.TabIndex = 3037
        Me.PE037.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE038
        '
        Me.PE038.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE038.Location = New System.Drawing.Point(995, 288)
        Me.PE038.Margin = New System.Windows.Forms.Padding(4)
        Me.PE038.Name = "PE038"
        Me.PE038.Size = New System.Drawing.Size(57, 23)
        Me.PE038.TabIndex = 3038
        Me.PE038.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE039
        '
        Me.PE039.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE039.Location = New System.Drawing.Point(1064, 288)
        Me.PE039.Margin = New System.Windows.Forms.Padding(4)
        Me.PE039.Name = "PE039"
        Me.PE039.Size = New System.Drawing.Size(57, 23)
        Me.PE039.TabIndex = 3039
        Me.PE039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE040
        '
        Me.PE040.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE040.Location = New System.Drawing.Point(1133, 288)
        Me.PE040.Margin = New System.Windows.Forms.Padding(4)
        Me.PE040.Name = "PE040"
        Me.PE040.Size = New System.Drawing.Size(57, 23)
        Me.PE040.TabIndex = 3040
        Me.PE040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE041
        '
        Me.PE041.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE041.Location = New System.Drawing.Point(1202, 288)
        Me.PE041.Margin = New System.Windows.Forms.Padding(4)
        Me.PE041.Name = "PE041"
        Me.PE041.Size = New System.Drawing.Size(57, 23)
        Me.PE041.TabIndex = 3041
        Me.PE041.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE066
        '
        Me.PE066.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE066.Location = New System.Drawing.Point(1202, 321)
        Me.PE066.Margin = New System.Windows.Forms.Padding(4)
        Me.PE066.Name = "PE066"
        Me.PE066.Size = New System.Drawing.Size(57, 23)
        Me.PE066.TabIndex = 3066
        Me.PE066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE091
        '
        Me.PE091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE091.Location = New System.Drawing.Point(1202, 354)
        Me.PE091.Margin = New System.Windows.Forms.Padding(4)
        Me.PE091.Name = "PE091"
        Me.PE091.Size = New System.Drawing.Size(57, 23)
        Me.PE091.TabIndex = 3091
        Me.PE091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE116
        '
        Me.PE116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE116.Location = New System.Drawing.Point(1202, 387)
        Me.PE116.Margin = New System.Windows.Forms.Padding(4)
        Me.PE116.Name = "PE116"
        Me.PE116.Size = New System.Drawing.Size(57, 23)
        Me.PE116.TabIndex = 3116
        Me.PE116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE141
        '
        Me.PE141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE141.Location = New System.Drawing.Point(1202, 420)
        Me.PE141.Margin = New System.Windows.Forms.Padding(4)
        Me.PE141.Name = "PE141"
        Me.PE141.Size = New System.Drawing.Size(57, 23)
        Me.PE141.TabIndex = 3141
        Me.PE141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE166
        '
        Me.PE166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE166.Location = New System.Drawing.Point(1202, 453)
        Me.PE166.Margin = New System.Windows.Forms.Padding(4)
        Me.PE166.Name = "PE166"
        Me.PE166.Size = New System.Drawing.Size(57, 23)
        Me.PE166.TabIndex = 3166
        Me.PE166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE191
        '
        Me.PE191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE191.Location = New System.Drawing.Point(1202, 486)
        Me.PE191.Margin = New System.Windows.Forms.Padding(4)
        Me.PE191.Name = "PE191"
        Me.PE191.Size = New System.Drawing.Size(57, 23)
        Me.PE191.TabIndex = 3191
        Me.PE191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE216
        '
        Me.PE216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE216.Location = New System.Drawing.Point(1202, 519)
        Me.PE216.Margin = New System.Windows.Forms.Padding(4)
        Me.PE216.Name = "PE216"
        Me.PE216.Size = New System.Drawing.Size(57, 23)
        Me.PE216.TabIndex = 3216
        Me.PE216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE241
        '
        Me.PE241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE241.Location = New System.Drawing.Point(1202, 552)
        Me.PE241.Margin = New System.Windows.Forms.Padding(4)
        Me.PE241.Name = "PE241"
        Me.PE241.Size = New System.Drawing.Size(57, 23)
        Me.PE241.TabIndex = 3241
        Me.PE241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE235
        '
        Me.PE235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE235.Location = New System.Drawing.Point(788, 552)
        Me.PE235.Margin = New System.Windows.Forms.Padding(4)
        Me.PE235.Name = "PE235"
        Me.PE235.Size = New System.Drawing.Size(57, 23)
        Me.PE235.TabIndex = 3235
        Me.PE235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE237
        '
        Me.PE237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE237.Location = New System.Drawing.Point(926, 552)
        Me.PE237.Margin = New System.Windows.Forms.Padding(4)
        Me.PE237.Name = "PE237"
        Me.PE237.Size = New System.Drawing.Size(57, 23)
        Me.PE237.TabIndex = 3237
        Me.PE237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE238
        '
        Me.PE238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE238.Location = New System.Drawing.Point(995, 552)
        Me.PE238.Margin = New System.Windows.Forms.Padding(4)
        Me.PE238.Name = "PE238"
        Me.PE238.Size = New System.Drawing.Size(57, 23)
        Me.PE238.TabIndex = 3238
        Me.PE238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE239
        '
        Me.PE239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE239.Location = New System.Drawing.Point(1064, 552)
        Me.PE239.Margin = New System.Windows.Forms.Padding(4)
        Me.PE239.Name = "PE239"
        Me.PE239.Size = New System.Drawing.Size(57, 23)
        Me.PE239.TabIndex = 3239
        Me.PE239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE240
        '
        Me.PE240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE240.Location = New System.Drawing.Point(1133, 552)
        Me.PE240.Margin = New System.Windows.Forms.Padding(4)
        Me.PE240.Name = "PE240"
        Me.PE240.Size = New System.Drawing.Size(57, 23)
        Me.PE240.TabIndex = 3240
        Me.PE240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE063
        '
        Me.PE063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE063.Location = New System.Drawing.Point(995, 321)
        Me.PE063.Margin = New System.Windows.Forms.Padding(4)
        Me.PE063.Name = "PE063"
        Me.PE063.Size = New System.Drawing.Size(57, 23)
        Me.PE063.TabIndex = 3063
        Me.PE063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE060
        '
        Me.PE060.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE060.Location = New System.Drawing.Point(788, 321)
        Me.PE060.Margin = New System.Windows.Forms.Padding(4)
        Me.PE060.Name = "PE060"
        Me.PE060.Size = New System.Drawing.Size(57, 23)
        Me.PE060.TabIndex = 3060
        Me.PE060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE062
        '
        Me.PE062.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE062.Location = New System.Drawing.Point(926, 321)
        Me.PE062.Margin = New System.Windows.Forms.Padding(4)
        Me.PE062.Name = "PE062"
        Me.PE062.Size = New System.Drawing.Size(57, 23)
        Me.PE062.TabIndex = 3062
        Me.PE062.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE064
        '
        Me.PE064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE064.Location = New System.Drawing.Point(1064, 321)
        Me.PE064.Margin = New System.Windows.Forms.Padding(4)
        Me.PE064.Name = "PE064"
        Me.PE064.Size = New System.Drawing.Size(57, 23)
        Me.PE064.TabIndex = 3064
        Me.PE064.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE065
        '
        Me.PE065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE065.Location = New System.Drawing.Point(1133, 321)
        Me.PE065.Margin = New System.Windows.Forms.Padding(4)
        Me.PE065.Name = "PE065"
        Me.PE065.Size = New System.Drawing.Size(57, 23)
        Me.PE065.TabIndex = 3065
        Me.PE065.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE090
        '
        Me.PE090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE090.Location = New System.Drawing.Point(1133, 354)
        Me.PE090.Margin = New System.Windows.Forms.Padding(4)
        Me.PE090.Name = "PE090"
        Me.PE090.Size = New System.Drawing.Size(57, 23)
        Me.PE090.TabIndex = 3090
        Me.PE090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE089
        '
        Me.PE089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE089.Location = New System.Drawing.Point(1064, 354)
        Me.PE089.Margin = New System.Windows.Forms.Padding(4)
        Me.PE089.Name = "PE089"
        Me.PE089.Size = New System.Drawing.Size(57, 23)
        Me.PE089.TabIndex = 3089
        Me.PE089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE210
        '
        Me.PE210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE210.Location = New System.Drawing.Point(788, 519)
        Me.PE210.Margin = New System.Windows.Forms.Padding(4)
        Me.PE210.Name = "PE210"
        Me.PE210.Size = New System.Drawing.Size(57, 23)
        Me.PE210.TabIndex = 3210
        Me.PE210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE212
        '
        Me.PE212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE212.Location = New System.Drawing.Point(926, 519)
        Me.PE212.Margin = New System.Windows.Forms.Padding(4)
        Me.PE212.Name = "PE212"
        Me.PE212.Size = New System.Drawing.Size(57, 23)
        Me.PE212.TabIndex = 3212
        Me.PE212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE213
        '
        Me.PE213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE213.Location = New System.Drawing.Point(995, 519)
        Me.PE213.Margin = New System.Windows.Forms.Padding(4)
        Me.PE213.Name = "PE213"
        Me.PE213.Size = New System.Drawing.Size(57, 23)
        Me.PE213.TabIndex = 3213
        Me.PE213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE214
        '
        Me.PE214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE214.Location = New System.Drawing.Point(1064, 519)
        Me.PE214.Margin = New System.Windows.Forms.Padding(4)
        Me.PE214.Name = "PE214"
        Me.PE214.Size = New System.Drawing.Size(57, 23)
        Me.PE214.TabIndex = 3214
        Me.PE214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE215
        '
        Me.PE215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE215.Location = New System.Drawing.Point(1133, 519)
        Me.PE215.Margin = New System.Windows.Forms.Padding(4)
        Me.PE215.Name = "PE215"
        Me.PE215.Size = New System.Drawing.Size(57, 23)
        Me.PE215.TabIndex = 3215
        Me.PE215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE185
        '
        Me.PE185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE185.Location = New System.Drawing.Point(788, 486)
        Me.PE185.Margin = New System.Windows.Forms.Padding(4)
        Me.PE185.Name = "PE185"
        Me.PE185.Size = New System.Drawing.Size(57, 23)
        Me.PE185.TabIndex = 3185
        Me.PE185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE187
        '
        Me.PE187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE187.Location = New System.Drawing.Point(926, 486)
        Me.PE187.Margin = New System.Windows.Forms.Padding(4)
        Me.PE187.Name = "PE187"
        Me.PE187.Size = New System.Drawing.Size(57, 23)
        Me.PE187.TabIndex = 3187
        Me.PE187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE188
        '
        Me.PE188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE188.Location = New System.Drawing.Point(995, 486)
        Me.PE188.Margin = New System.Windows.Forms.Padding(4)
        Me.PE188.Name = "PE188"
        Me.PE188.Size = New System.Drawing.Size(57, 23)
        Me.PE188.TabIndex = 3188
        Me.PE188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE085
        '
        Me.PE085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE085.Location = New System.Drawing.Point(788, 354)
        Me.PE085.Margin = New System.Windows.Forms.Padding(4)
        Me.PE085.Name = "PE085"
        Me.PE085.Size = New System.Drawing.Size(57, 23)
        Me.PE085.TabIndex = 3085
        Me.PE085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE087
        '
        Me.PE087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE087.Location = New System.Drawing.Point(926, 354)
        Me.PE087.Margin = New System.Windows.Forms.Padding(4)
        Me.PE087.Name = "PE087"
        Me.PE087.Size = New System.Drawing.Size(57, 23)
        Me.PE087.TabIndex = 3087
        Me.PE087.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE088
        '
        Me.PE088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE088.Location = New System.Drawing.Point(995, 354)
        Me.PE088.Margin = New System.Windows.Forms.Padding(4)
        Me.PE088.Name = "PE088"
        Me.PE088.Size = New System.Drawing.Size(57, 23)
        Me.PE088.TabIndex = 3088
        Me.PE088.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE115
        '
        Me.PE115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE115.Location = New System.Drawing.Point(1133, 387)
        Me.PE115.Margin = New System.Windows.Forms.Padding(4)
        Me.PE115.Name = "PE115"
        Me.PE115.Size = New System.Drawing.Size(57, 23)
        Me.PE115.TabIndex = 3115
        Me.PE115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE189
        '
        Me.PE189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE189.Location = New System.Drawing.Point(1064, 486)
        Me.PE189.Margin = New System.Windows.Forms.Padding(4)
        Me.PE189.Name = "PE189"
        Me.PE189.Size = New System.Drawing.Size(57, 23)
        Me.PE189.TabIndex = 3189
        Me.PE189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE190
        '
        Me.PE190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE190.Location = New System.Drawing.Point(1133, 486)
        Me.PE190.Margin = New System.Windows.Forms.Padding(4)
        Me.PE190.Name = "PE190"
        Me.PE190.Size = New System.Drawing.Size(57, 23)
        Me.PE190.TabIndex = 3190
        Me.PE190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE140
        '
        Me.PE140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE140.Location = New System.Drawing.Point(1133, 420)
        Me.PE140.Margin = New System.Windows.Forms.Padding(4)
        Me.PE140.Name = "PE140"
        Me.PE140.Size = New System.Drawing.Size(57, 23)
        Me.PE140.TabIndex = 3140
        Me.PE140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE165
        '
        Me.PE165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE165.Location = New System.Drawing.Point(1133, 453)
        Me.PE165.Margin = New System.Windows.Forms.Padding(4)
        Me.PE165.Name = "PE165"
        Me.PE165.Size = New System.Drawing.Size(57, 23)
        Me.PE165.TabIndex = 3165
        Me.PE165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE112
        '
        Me.PE112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE112.Location = New System.Drawing.Point(926, 387)
        Me.PE112.Margin = New System.Windows.Forms.Padding(4)
        Me.PE112.Name = "PE112"
        Me.PE112.Size = New System.Drawing.Size(57, 23)
        Me.PE112.TabIndex = 3112
        Me.PE112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE137
        '
        Me.PE137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE137.Location = New System.Drawing.Point(926, 420)
        Me.PE137.Margin = New System.Windows.Forms.Padding(4)
        Me.PE137.Name = "PE137"
        Me.PE137.Size = New System.Drawing.Size(57, 23)
        Me.PE137.TabIndex = 3137
        Me.PE137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE162
        '
        Me.PE162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE162.Location = New System.Drawing.Point(926, 453)
        Me.PE162.Margin = New System.Windows.Forms.Padding(4)
        Me.PE162.Name = "PE162"
        Me.PE162.Size = New System.Drawing.Size(57, 23)
        Me.PE162.TabIndex = 3162
        Me.PE162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE110
        '
        Me.PE110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE110.Location = New System.Drawing.Point(788, 387)
        Me.PE110.Margin = New System.Windows.Forms.Padding(4)
        Me.PE110.Name = "PE110"
        Me.PE110.Size = New System.Drawing.Size(57, 23)
        Me.PE110.TabIndex = 3110
        Me.PE110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE135
        '
        Me.PE135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE135.Location = New System.Drawing.Point(788, 420)
        Me.PE135.Margin = New System.Windows.Forms.Padding(4)
        Me.PE135.Name = "PE135"
        Me.PE135.Size = New System.Drawing.Size(57, 23)
        Me.PE135.TabIndex = 3135
        Me.PE135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE160
        '
        Me.PE160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE160.Location = New System.Drawing.Point(788, 453)
        Me.PE160.Margin = New System.Windows.Forms.Padding(4)
        Me.PE160.Name = "PE160"
        Me.PE160.Size = New System.Drawing.Size(57, 23)
        Me.PE160.TabIndex = 3160
        Me.PE160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE113
        '
        Me.PE113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE113.Location = New System.Drawing.Point(995, 387)
        Me.PE113.Margin = New System.Windows.Forms.Padding(4)
        Me.PE113.Name = "PE113"
        Me.PE113.Size = New System.Drawing.Size(57, 23)
        Me.PE113.TabIndex = 3113
        Me.PE113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE114
        '
        Me.PE114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE114.Location = New System.Drawing.Point(1064, 387)
        Me.PE114.Margin = New System.Windows.Forms.Padding(4)
        Me.PE114.Name = "PE114"
        Me.PE114.Size = New System.Drawing.Size(57, 23)
        Me.PE114.TabIndex = 3114
        Me.PE114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE138
        '
        Me.PE138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE138.Location = New System.Drawing.Point(995, 420)
        Me.PE138.Margin = New System.Windows.Forms.Padding(4)
        Me.PE138.Name = "PE138"
        Me.PE138.Size = New System.Drawing.Size(57, 23)
        Me.PE138.TabIndex = 3138
        Me.PE138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE163
        '
        Me.PE163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE163.Location = New System.Drawing.Point(995, 453)
        Me.PE163.Margin = New System.Windows.Forms.Padding(4)
        Me.PE163.Name = "PE163"
        Me.PE163.Size = New System.Drawing.Size(57, 23)
        Me.PE163.TabIndex = 3163
        Me.PE163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE139
        '
        Me.PE139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE139.Location = New System.Drawing.Point(1064, 420)
        Me.PE139.Margin = New System.Windows.Forms.Padding(4)
        Me.PE139.Name = "PE139"
        Me.PE139.Size = New System.Drawing.Size(57, 23)
        Me.PE139.TabIndex = 3139
        Me.PE139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE164
        '
        Me.PE164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE164.Location = New System.Drawing.Point(1064, 453)
        Me.PE164.Margin = New System.Windows.Forms.Padding(4)
        Me.PE164.Name = "PE164"
        Me.PE164.Size = New System.Drawing.Size(57, 23)
        Me.PE164.TabIndex = 3164
        Me.PE164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE025
        '
        Me.PE025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE025.Location = New System.Drawing.Point(1823, 255)
        Me.PE025.Margin = New System.Windows.Forms.Padding(4)
        Me.PE025.Name = "PE025"
        Me.PE025.Size = New System.Drawing.Size(57, 23)
        Me.PE025.TabIndex = 3025
        Me.PE025.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE050
        '
        Me.PE050.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE050.Location = New System.Drawing.Point(1823, 288)
        Me.PE050.Margin = New System.Windows.Forms.Padding(4)
        Me.PE050.Name = "PE050"
        Me.PE050.Size = New System.Drawing.Size(57, 23)
        Me.PE050.TabIndex = 3050
        Me.PE050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE075
        '
        Me.PE075.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE075.Location = New System.Drawing.Point(1823, 321)
        Me.PE075.Margin = New System.Windows.Forms.Padding(4)
        Me.PE075.Name = "PE075"
        Me.PE075.Size = New System.Drawing.Size(57, 23)
        Me.PE075.TabIndex = 3075
        Me.PE075.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE100
        '
        Me.PE100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE100.Location = New System.Drawing.Point(1823, 354)
        Me.PE100.Margin = New System.Windows.Forms.Padding(4)
        Me.PE100.Name = "PE100"
        Me.PE100.Size = New System.Drawing.Size(57, 23)
        Me.PE100.TabIndex = 3100
        Me.PE100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE125
        '
        Me.PE125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE125.Location = New System.Drawing.Point(1823, 387)
        Me.PE125.Margin = New System.Windows.Forms.Padding(4)
        Me.PE125.Name = "PE125"
        Me.PE125.Size = New System.Drawing.Size(57, 23)
        Me.PE125.TabIndex = 3125
        Me.PE125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE150
        '
        Me.PE150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE150.Location = New System.Drawing.Point(1823, 420)
        Me.PE150.Margin = New System.Windows.Forms.Padding(4)
        Me.PE150.Name = "PE150"
        Me.PE150.Size = New System.Drawing.Size(57, 23)
        Me.PE150.TabIndex = 3150
        Me.PE150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE175
        '
        Me.PE175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE175.Location = New System.Drawing.Point(1823, 453)
        Me.PE175.Margin = New System.Windows.Forms.Padding(4)
        Me.PE175.Name = "PE175"
        Me.PE175.Size = New System.Drawing.Size(57, 23)
        Me.PE175.TabIndex = 3175
        Me.PE175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE200
        '
        Me.PE200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE200.Location = New System.Drawing.Point(1823, 486)
        Me.PE200.Margin = New System.Windows.Forms.Padding(4)
        Me.PE200.Name = "PE200"
        Me.PE200.Size = New System.Drawing.Size(57, 23)
        Me.PE200.TabIndex = 3200
        Me.PE200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE225
        '
        Me.PE225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE225.Location = New System.Drawing.Point(1823, 519)
        Me.PE225.Margin = New System.Windows.Forms.Padding(4)
        Me.PE225.Name = "PE225"
        Me.PE225.Size = New System.Drawing.Size(57, 23)
        Me.PE225.TabIndex = 3225
        Me.PE225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE250
        '
        Me.PE250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE250.Location = New System.Drawing.Point(1823, 552)
        Me.PE250.Margin = New System.Windows.Forms.Padding(4)
        Me.PE250.Name = "PE250"
        Me.PE250.Size = New System.Drawing.Size(57, 23)
        Me.PE250.TabIndex = 3250
        Me.PE250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE275
        '
        Me.PE275.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE275.Location = New System.Drawing.Point(1823, 585)
        Me.PE275.Margin = New System.Windows.Forms.Padding(4)
        Me.PE275.Name = "PE275"
        Me.PE275.ReadOnly = True
        Me.PE275.Size = New System.Drawing.Size(57, 23)
        Me.PE275.TabIndex = 3275
        Me.PE275.TabStop = False
        Me.PE275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE268
        '
        Me.PE268.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE268.Location = New System.Drawing.Point(1340, 585)
        Me.PE268.Margin = New System.Windows.Forms.Padding(4)
        Me.PE268.Name = "PE268"
        Me.PE268.ReadOnly = True
        Me.PE268.Size = New System.Drawing.Size(57, 23)
        Me.PE268.TabIndex = 3268
        Me.PE268.TabStop = False
        Me.PE268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE269
        '
        Me.PE269.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE269.Location = New System.Drawing.Point(1409, 585)
        Me.PE269.Margin = New System.Windows.Forms.Padding(4)
        Me.PE269.Name = "PE269"
        Me.PE269.ReadOnly = True
        Me.PE269.Size = New System.Drawing.Size(57, 23)
        Me.PE269.TabIndex = 3269
        Me.PE269.TabStop = False
        Me.PE269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE270
        '
        Me.PE270.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE270.Location = New System.Drawing.Point(1478, 585)
        Me.PE270.Margin = New System.Windows.Forms.Padding(4)
        Me.PE270.Name = "PE270"
        Me.PE270.ReadOnly = True
        Me.PE270.Size = New System.Drawing.Size(57, 23)
        Me.PE270.TabIndex = 3270
        Me.PE270.TabStop = False
        Me.PE270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE271
        '
        Me.PE271.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE271.Location = New System.Drawing.Point(1547, 585)
        Me.PE271.Margin = New System.Windows.Forms.Padding(4)
        Me.PE271.Name = "PE271"
        Me.PE271.ReadOnly = True
        Me.PE271.Size = New System.Drawing.Size(57, 23)
        Me.PE271.TabIndex = 3271
        Me.PE271.TabStop = False
        Me.PE271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE272
        '
        Me.PE272.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE272.Location = New System.Drawing.Point(1616, 585)
        Me.PE272.Margin = New System.Windows.Forms.Padding(4)
        Me.PE272.Name = "PE272"
        Me.PE272.ReadOnly = True
        Me.PE272.Size = New System.Drawing.Size(57, 23)
        Me.PE272.TabIndex = 3272
        Me.PE272.TabStop = False
        Me.PE272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE273
        '
        Me.PE273.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE273.Location = New System.Drawing.Point(1685, 585)
        Me.PE273.Margin = New System.Windows.Forms.Padding(4)
        Me.PE273.Name = "PE273"
        Me.PE273.ReadOnly = True
        Me.PE273.Size = New System.Drawing.Size(57, 23)
        Me.PE273.TabIndex = 3273
        Me.PE273.TabStop = False
        Me.PE273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE274
        '
        Me.PE274.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE274.Location = New System.Drawing.Point(1754, 585)
        Me.PE274.Margin = New System.Windows.Forms.Padding(4)
        Me.PE274.Name = "PE274"
        Me.PE274.ReadOnly = True
        Me.PE274.Size = New System.Drawing.Size(57, 23)
        Me.PE274.TabIndex = 3274
        Me.PE274.TabStop = False
        Me.PE274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE018
        '
        Me.PE018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE018.Location = New System.Drawing.Point(1340, 255)
        Me.PE018.Margin = New System.Windows.Forms.Padding(4)
        Me.PE018.Name = "PE018"
        Me.PE018.Size = New System.Drawing.Size(57, 23)
        Me.PE018.TabIndex = 3018
        Me.PE018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE019
        '
        Me.PE019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE019.Location = New System.Drawing.Point(1409, 255)
        Me.PE019.Margin = New System.Windows.Forms.Padding(4)
        Me.PE019.Name = "PE019"
        Me.PE019.Size = New System.Drawing.Size(57, 23)
        Me.PE019.TabIndex = 3019
        Me.PE019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE020
        '
        Me.PE020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE020.Location = New System.Drawing.Point(1478, 255)
        Me.PE020.Margin = New System.Windows.Forms.Padding(4)
        Me.PE020.Name = "PE020"
        Me.PE020.Size = New System.Drawing.Size(57, 23)
        Me.PE020.TabIndex = 3020
        Me.PE020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE021
        '
        Me.PE021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE021.Location = New System.Drawing.Point(1547, 255)
        Me.PE021.Margin = New System.Windows.Forms.Padding(4)
        Me.PE021.Name = "PE021"
        Me.PE021.Size = New System.Drawing.Size(57, 23)
        Me.PE021.TabIndex = 3021
        Me.PE021.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE022
        '
        Me.PE022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE022.Location = New System.Drawing.Point(1616, 255)
        Me.PE022.Margin = New System.Windows.Forms.Padding(4)
        Me.PE022.Name = "PE022"
        Me.PE022.Size = New System.Drawing.Size(57, 23)
        Me.PE022.TabIndex = 3022
        Me.PE022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE024
        '
        Me.PE024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE024.Location = New System.Drawing.Point(1754, 255)
        Me.PE024.Margin = New System.Windows.Forms.Padding(4)
        Me.PE024.Name = "PE024"
        Me.PE024.Size = New System.Drawing.Size(57, 23)
        Me.PE024.TabIndex = 3024
        Me.PE024.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE049
        '
        Me.PE049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE049.Location = New System.Drawing.Point(1754, 288)
        Me.PE049.Margin = New System.Windows.Forms.Padding(4)
        Me.PE049.Name = "PE049"
        Me.PE049.Size = New System.Drawing.Size(57, 23)
        Me.PE049.TabIndex = 3049
        Me.PE049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE074
        '
        Me.PE074.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE074.Location = New System.Drawing.Point(1754, 321)
        Me.PE074.Margin = New System.Windows.Forms.Padding(4)
        Me.PE074.Name = "PE074"
        Me.PE074.Size = New System.Drawing.Size(57, 23)
        Me.PE074.TabIndex = 3074
        Me.PE074.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE099
        '
        Me.PE099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE099.Location = New System.Drawing.Point(1754, 354)
        Me.PE099.Margin = New System.Windows.Forms.Padding(4)
        Me.PE099.Name = "PE099"
        Me.PE099.Size = New System.Drawing.Size(57, 23)
        Me.PE099.TabIndex = 3099
        Me.PE099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE124
        '
        Me.PE124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE124.Location = New System.Drawing.Point(1754, 387)
        Me.PE124.Margin = New System.Windows.Forms.Padding(4)
        Me.PE124.Name = "PE124"
        Me.PE124.Size = New System.Drawing.Size(57, 23)
        Me.PE124.TabIndex = 3124
        Me.PE124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE149
        '
        Me.PE149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE149.Location = New System.Drawing.Point(1754, 420)
        Me.PE149.Margin = New System.Windows.Forms.Padding(4)
        Me.PE149.Name = "PE149"
        Me.PE149.Size = New System.Drawing.Size(57, 23)
        Me.PE149.TabIndex = 3149
        Me.PE149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE174
        '
        Me.PE174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE174.Location = New System.Drawing.Point(1754, 453)
        Me.PE174.Margin = New System.Windows.Forms.Padding(4)
        Me.PE174.Name = "PE174"
        Me.PE174.Size = New System.Drawing.Size(57, 23)
        Me.PE174.TabIndex = 3174
        Me.PE174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE199
        '
        Me.PE199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE199.Location = New System.Drawing.Point(1754, 486)
        Me.PE199.Margin = New System.Windows.Forms.Padding(4)
        Me.PE199.Name = "PE199"
        Me.PE199.Size = New System.Drawing.Size(57, 23)
        Me.PE199.TabIndex = 3199
        Me.PE199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE224
        '
        Me.PE224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE224.Location = New System.Drawing.Point(1754, 519)
        Me.PE224.Margin = New System.Windows.Forms.Padding(4)
        Me.PE224.Name = "PE224"
        Me.PE224.Size = New System.Drawing.Size(57, 23)
        Me.PE224.TabIndex = 3224
        Me.PE224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE249
        '
        Me.PE249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE249.Location = New System.Drawing.Point(1754, 552)
    End Sub

End Class
