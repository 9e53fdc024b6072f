Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.vPE259.Location = New System.Drawing.Point(719, 585)
        Me.vPE259.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE259.Name = "vPE259"
        Me.vPE259.ReadOnly = True
        Me.vPE259.Size = New System.Drawing.Size(57, 23)
        Me.vPE259.TabIndex = 3509
        Me.vPE259.TabStop = False
        Me.vPE259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE017
        '
        Me.vPE017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE017.Location = New System.Drawing.Point(1271, 255)
        Me.vPE017.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE017.Name = "vPE017"
        Me.vPE017.Size = New System.Drawing.Size(57, 23)
        Me.vPE017.TabIndex = 3267
        Me.vPE017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE042
        '
        Me.vPE042.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE042.Location = New System.Drawing.Point(1271, 288)
        Me.vPE042.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE042.Name = "vPE042"
        Me.vPE042.Size = New System.Drawing.Size(57, 23)
        Me.vPE042.TabIndex = 3292
        Me.vPE042.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE067
        '
        Me.vPE067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE067.Location = New System.Drawing.Point(1271, 321)
        Me.vPE067.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE067.Name = "vPE067"
        Me.vPE067.Size = New System.Drawing.Size(57, 23)
        Me.vPE067.TabIndex = 3317
        Me.vPE067.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE092
        '
        Me.vPE092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE092.Location = New System.Drawing.Point(1271, 354)
        Me.vPE092.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE092.Name = "vPE092"
        Me.vPE092.Size = New System.Drawing.Size(57, 23)
        Me.vPE092.TabIndex = 3342
        Me.vPE092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE117
        '
        Me.vPE117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE117.Location = New System.Drawing.Point(1271, 387)
        Me.vPE117.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE117.Name = "vPE117"
        Me.vPE117.Size = New System.Drawing.Size(57, 23)
        Me.vPE117.TabIndex = 3367
        Me.vPE117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE142
        '
        Me.vPE142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE142.Location = New System.Drawing.Point(1271, 420)
        Me.vPE142.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE142.Name = "vPE142"
        Me.vPE142.Size = New System.Drawing.Size(57, 23)
        Me.vPE142.TabIndex = 3392
        Me.vPE142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE167
        '
        Me.vPE167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE167.Location = New System.Drawing.Point(1271, 453)
        Me.vPE167.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE167.Name = "vPE167"
        Me.vPE167.Size = New System.Drawing.Size(57, 23)
        Me.vPE167.TabIndex = 3417
        Me.vPE167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE192
        '
        Me.vPE192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE192.Location = New System.Drawing.Point(1271, 486)
        Me.vPE192.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE192.Name = "vPE192"
        Me.vPE192.Size = New System.Drawing.Size(57, 23)
        Me.vPE192.TabIndex = 3442
        Me.vPE192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE217
        '
        Me.vPE217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE217.Location = New System.Drawing.Point(1271, 519)
        Me.vPE217.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE217.Name = "vPE217"
        Me.vPE217.Size = New System.Drawing.Size(57, 23)
        Me.vPE217.TabIndex = 3467
        Me.vPE217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE242
        '
        Me.vPE242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE242.Location = New System.Drawing.Point(1271, 552)
        Me.vPE242.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE242.Name = "vPE242"
        Me.vPE242.Size = New System.Drawing.Size(57, 23)
        Me.vPE242.TabIndex = 3492
        Me.vPE242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE267
        '
        Me.vPE267.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE267.Location = New System.Drawing.Point(1271, 585)
        Me.vPE267.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE267.Name = "vPE267"
        Me.vPE267.ReadOnly = True
        Me.vPE267.Size = New System.Drawing.Size(57, 23)
        Me.vPE267.TabIndex = 3517
        Me.vPE267.TabStop = False
        Me.vPE267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE266
        '
        Me.vPE266.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE266.Location = New System.Drawing.Point(1202, 585)
        Me.vPE266.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE266.Name = "vPE266"
        Me.vPE266.ReadOnly = True
        Me.vPE266.Size = New System.Drawing.Size(57, 23)
        Me.vPE266.TabIndex = 3516
        Me.vPE266.TabStop = False
        Me.vPE266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE265
        '
        Me.vPE265.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE265.Location = New System.Drawing.Point(1133, 585)
        Me.vPE265.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE265.Name = "vPE265"
        Me.vPE265.ReadOnly = True
        Me.vPE265.Size = New System.Drawing.Size(57, 23)
        Me.vPE265.TabIndex = 3515
        Me.vPE265.TabStop = False
        Me.vPE265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE263
        '
        Me.vPE263.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE263.Location = New System.Drawing.Point(995, 585)
        Me.vPE263.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE263.Name = "vPE263"
        Me.vPE263.ReadOnly = True
        Me.vPE263.Size = New System.Drawing.Size(57, 23)
        Me.vPE263.TabIndex = 3513
        Me.vPE263.TabStop = False
        Me.vPE263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE262
        '
        Me.vPE262.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE262.Location = New System.Drawing.Point(926, 585)
        Me.vPE262.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE262.Name = "vPE262"
        Me.vPE262.ReadOnly = True
        Me.vPE262.Size = New System.Drawing.Size(57, 23)
        Me.vPE262.TabIndex = 3512
        Me.vPE262.TabStop = False
        Me.vPE262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE260
        '
        Me.vPE260.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE260.Location = New System.Drawing.Point(788, 585)
        Me.vPE260.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE260.Name = "vPE260"
        Me.vPE260.ReadOnly = True
        Me.vPE260.Size = New System.Drawing.Size(57, 23)
        Me.vPE260.TabIndex = 3510
        Me.vPE260.TabStop = False
        Me.vPE260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE206
        '
        Me.vPE206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE206.Location = New System.Drawing.Point(512, 519)
        Me.vPE206.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE206.Name = "vPE206"
        Me.vPE206.Size = New System.Drawing.Size(57, 23)
        Me.vPE206.TabIndex = 3456
        Me.vPE206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE231
        '
        Me.vPE231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE231.Location = New System.Drawing.Point(512, 552)
        Me.vPE231.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE231.Name = "vPE231"
        Me.vPE231.Size = New System.Drawing.Size(57, 23)
        Me.vPE231.TabIndex = 3481
        Me.vPE231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE232
        '
        Me.vPE232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE232.Location = New System.Drawing.Point(581, 552)
        Me.vPE232.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE232.Name = "vPE232"
        Me.vPE232.Size = New System.Drawing.Size(57, 23)
        Me.vPE232.TabIndex = 3482
        Me.vPE232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE207
        '
        Me.vPE207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE207.Location = New System.Drawing.Point(581, 519)
        Me.vPE207.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE207.Name = "vPE207"
        Me.vPE207.Size = New System.Drawing.Size(57, 23)
        Me.vPE207.TabIndex = 3457
        Me.vPE207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE208
        '
        Me.vPE208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE208.Location = New System.Drawing.Point(650, 519)
        Me.vPE208.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE208.Name = "vPE208"
        Me.vPE208.Size = New System.Drawing.Size(57, 23)
        Me.vPE208.TabIndex = 3458
        Me.vPE208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE233
        '
        Me.vPE233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE233.Location = New System.Drawing.Point(650, 552)
        Me.vPE233.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE233.Name = "vPE233"
        Me.vPE233.Size = New System.Drawing.Size(57, 23)
        Me.vPE233.TabIndex = 3483
        Me.vPE233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE101
        '
        Me.vPE101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE101.Location = New System.Drawing.Point(167, 387)
        Me.vPE101.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE101.Name = "vPE101"
        Me.vPE101.ReadOnly = True
        Me.vPE101.Size = New System.Drawing.Size(57, 23)
        Me.vPE101.TabIndex = 3351
        Me.vPE101.TabStop = False
        Me.vPE101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE102
        '
        Me.vPE102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE102.Location = New System.Drawing.Point(236, 387)
        Me.vPE102.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE102.Name = "vPE102"
        Me.vPE102.Size = New System.Drawing.Size(57, 23)
        Me.vPE102.TabIndex = 3352
        Me.vPE102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE209
        '
        Me.vPE209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE209.Location = New System.Drawing.Point(719, 519)
        Me.vPE209.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE209.Name = "vPE209"
        Me.vPE209.Size = New System.Drawing.Size(57, 23)
        Me.vPE209.TabIndex = 3459
        Me.vPE209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE234
        '
        Me.vPE234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE234.Location = New System.Drawing.Point(719, 552)
        Me.vPE234.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE234.Name = "vPE234"
        Me.vPE234.Size = New System.Drawing.Size(57, 23)
        Me.vPE234.TabIndex = 3484
        Me.vPE234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE126
        '
        Me.vPE126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE126.Location = New System.Drawing.Point(167, 420)
        Me.vPE126.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE126.Name = "vPE126"
        Me.vPE126.ReadOnly = True
        Me.vPE126.Size = New System.Drawing.Size(57, 23)
        Me.vPE126.TabIndex = 3376
        Me.vPE126.TabStop = False
        Me.vPE126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE151
        '
        Me.vPE151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE151.Location = New System.Drawing.Point(167, 453)
        Me.vPE151.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE151.Name = "vPE151"
        Me.vPE151.ReadOnly = True
        Me.vPE151.Size = New System.Drawing.Size(57, 23)
        Me.vPE151.TabIndex = 3401
        Me.vPE151.TabStop = False
        Me.vPE151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE176
        '
        Me.vPE176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE176.Location = New System.Drawing.Point(167, 486)
        Me.vPE176.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE176.Name = "vPE176"
        Me.vPE176.ReadOnly = True
        Me.vPE176.Size = New System.Drawing.Size(57, 23)
        Me.vPE176.TabIndex = 3426
        Me.vPE176.TabStop = False
        Me.vPE176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE201
        '
        Me.vPE201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE201.Location = New System.Drawing.Point(167, 519)
        Me.vPE201.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE201.Name = "vPE201"
        Me.vPE201.ReadOnly = True
        Me.vPE201.Size = New System.Drawing.Size(57, 23)
        Me.vPE201.TabIndex = 3451
        Me.vPE201.TabStop = False
        Me.vPE201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE226
        '
        Me.vPE226.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE226.Location = New System.Drawing.Point(167, 552)
        Me.vPE226.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE226.Name = "vPE226"
        Me.vPE226.ReadOnly = True
        Me.vPE226.Size = New System.Drawing.Size(57, 23)
        Me.vPE226.TabIndex = 3476
        Me.vPE226.TabStop = False
        Me.vPE226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE251
        '
        Me.vPE251.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE251.Location = New System.Drawing.Point(167, 585)
        Me.vPE251.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE251.Name = "vPE251"
        Me.vPE251.ReadOnly = True
        Me.vPE251.Size = New System.Drawing.Size(57, 23)
        Me.vPE251.TabIndex = 3501
        Me.vPE251.TabStop = False
        Me.vPE251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE252
        '
        Me.vPE252.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE252.Location = New System.Drawing.Point(236, 585)
        Me.vPE252.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE252.Name = "vPE252"
        Me.vPE252.ReadOnly = True
        Me.vPE252.Size = New System.Drawing.Size(57, 23)
        Me.vPE252.TabIndex = 3502
        Me.vPE252.TabStop = False
        Me.vPE252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE253
        '
        Me.vPE253.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE253.Location = New System.Drawing.Point(305, 585)
        Me.vPE253.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE253.Name = "vPE253"
        Me.vPE253.ReadOnly = True
        Me.vPE253.Size = New System.Drawing.Size(57, 23)
        Me.vPE253.TabIndex = 3503
        Me.vPE253.TabStop = False
        Me.vPE253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE227
        '
        Me.vPE227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE227.Location = New System.Drawing.Point(236, 552)
        Me.vPE227.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE227.Name = "vPE227"
        Me.vPE227.Size = New System.Drawing.Size(57, 23)
        Me.vPE227.TabIndex = 3477
        Me.vPE227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE228
        '
        Me.vPE228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE228.Location = New System.Drawing.Point(305, 552)
        Me.vPE228.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE228.Name = "vPE228"
        Me.vPE228.Size = New System.Drawing.Size(57, 23)
        Me.vPE228.TabIndex = 3478
        Me.vPE228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE202
        '
        Me.vPE202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE202.Location = New System.Drawing.Point(236, 519)
        Me.vPE202.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE202.Name = "vPE202"
        Me.vPE202.Size = New System.Drawing.Size(57, 23)
        Me.vPE202.TabIndex = 3452
        Me.vPE202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE203
        '
        Me.vPE203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE203.Location = New System.Drawing.Point(305, 519)
        Me.vPE203.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE203.Name = "vPE203"
        Me.vPE203.Size = New System.Drawing.Size(57, 23)
        Me.vPE203.TabIndex = 3453
        Me.vPE203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE177
        '
        Me.vPE177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE177.Location = New System.Drawing.Point(236, 486)
        Me.vPE177.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE177.Name = "vPE177"
        Me.vPE177.Size = New System.Drawing.Size(57, 23)
        Me.vPE177.TabIndex = 3427
        Me.vPE177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE178
        '
        Me.vPE178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE178.Location = New System.Drawing.Point(305, 486)
        Me.vPE178.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE178.Name = "vPE178"
        Me.vPE178.Size = New System.Drawing.Size(57, 23)
        Me.vPE178.TabIndex = 3428
        Me.vPE178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE152
        '
        Me.vPE152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE152.Location = New System.Drawing.Point(236, 453)
        Me.vPE152.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE152.Name = "vPE152"
        Me.vPE152.Size = New System.Drawing.Size(53, 23)
        Me.vPE152.TabIndex = 3402
        Me.vPE152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE153
        '
        Me.vPE153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE153.Location = New System.Drawing.Point(305, 453)
        Me.vPE153.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE153.Name = "vPE153"
        Me.vPE153.Size = New System.Drawing.Size(57, 23)
        Me.vPE153.TabIndex = 3403
        Me.vPE153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE127
        '
        Me.vPE127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE127.Location = New System.Drawing.Point(236, 420)
        Me.vPE127.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE127.Name = "vPE127"
        Me.vPE127.Size = New System.Drawing.Size(57, 23)
        Me.vPE127.TabIndex = 3377
        Me.vPE127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE103
        '
        Me.vPE103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE103.Location = New System.Drawing.Point(305, 387)
        Me.vPE103.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE103.Name = "vPE103"
        Me.vPE103.Size = New System.Drawing.Size(57, 23)
        Me.vPE103.TabIndex = 3353
        Me.vPE103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE128
        '
        Me.vPE128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE128.Location = New System.Drawing.Point(305, 420)
        Me.vPE128.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE128.Name = "vPE128"
        Me.vPE128.Size = New System.Drawing.Size(57, 23)
        Me.vPE128.TabIndex = 3378
        Me.vPE128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE035
        '
        Me.vPE035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE035.Location = New System.Drawing.Point(788, 288)
        Me.vPE035.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE035.Name = "vPE035"
        Me.vPE035.Size = New System.Drawing.Size(57, 23)
        Me.vPE035.TabIndex = 3285
        Me.vPE035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE037
        '
        Me.vPE037.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE037.Location = New System.Drawing.Point(926, 288)
        Me.vPE037.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE037.Name = "vPE037"
        Me.vPE037.Size = New System.Drawing.Size(57, 23)
        Me.vPE037.TabIndex = 3287
        Me.vPE037.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE038
        '
        Me.vPE038.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE038.Location = New System.Drawing.Point(995, 288)
        Me.vPE038.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE038.Name = "vPE038"
        Me.vPE038.Size = New System.Drawing.Size(57, 23)
        Me.vPE038.TabIndex = 3288
        Me.vPE038.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE039
        '
        Me.vPE039.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE039.Location = New System.Drawing.Point(1064, 288)
        Me.vPE039.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE039.Name = "vPE039"
        Me.vPE039.Size = New System.Drawing.Size(57, 23)
        Me.vPE039.TabIndex = 3289
        Me.vPE039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE040
        '
        Me.vPE040.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE040.Location = New System.Drawing.Point(1133, 288)
        Me.vPE040.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE040.Name = "vPE040"
        Me.vPE040.Size = New System.Drawing.Size(57, 23)
        Me.vPE040.TabIndex = 3290
        Me.vPE040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE041
        '
        Me.vPE041.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE041.Location = New System.Drawing.Point(1202, 288)
        Me.vPE041.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE041.Name = "vPE041"
        Me.vPE041.Size = New System.Drawing.Size(57, 23)
        Me.vPE041.TabIndex = 3291
        Me.vPE041.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE066
        '
        Me.vPE066.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE066.Location = New System.Drawing.Point(1202, 321)
        Me.vPE066.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE066.Name = "vPE066"
        Me.vPE066.Size = New System.Drawing.Size(57, 23)
        Me.vPE066.TabIndex = 3316
        Me.vPE066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE091
        '
        Me.vPE091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE091.Location = New System.Drawing.Point(1202, 354)
        Me.vPE091.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE091.Name = "vPE091"
        Me.vPE091.Size = New System.Drawing.Size(57, 23)
        Me.vPE091.TabIndex = 3341
        Me.vPE091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE116
        '
        Me.vPE116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE116.Location = New System.Drawing.Point(1202, 387)
        Me.vPE116.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE116.Name = "vPE116"
        Me.vPE116.Size = New System.Drawing.Size(57, 23)
        Me.vPE116.TabIndex = 3366
        Me.vPE116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE141
        '
        Me.vPE141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE141.Location = New System.Drawing.Point(1202, 420)
        Me.vPE141.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE141.Name = "vPE141"
        Me.vPE141.Size = New System.Drawing.Size(57, 23)
        Me.vPE141.TabIndex = 3391
        Me.vPE141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE166
        '
        Me.vPE166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE166.Location = New System.Drawing.Point(1202, 453)
        Me.vPE166.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE166.Name = "vPE166"
        Me.vPE166.Size = New System.Drawing.Size(57, 23)
        Me.vPE166.TabIndex = 3416
        Me.vPE166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE191
        '
        Me.vPE191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE191.Location = New System.Drawing.Point(1202, 486)
        Me.vPE191.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE191.Name = "vPE191"
        Me.vPE191.Size = New System.Drawing.Size(57, 23)
        Me.vPE191.TabIndex = 3441
        Me.vPE191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE216
        '
        Me.vPE216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE216.Location = New System.Drawing.Point(1202, 519)
        Me.vPE216.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE216.Name = "vPE216"
        Me.vPE216.Size = New System.Drawing.Size(57, 23)
        Me.vPE216.TabIndex = 3466
        Me.vPE216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE241
        '
        Me.vPE241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE241.Location = New System.Drawing.Point(1202, 552)
        Me.vPE241.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE241.Name = "vPE241"
        Me.vPE241.Size = New System.Drawing.Size(57, 23)
        Me.vPE241.TabIndex = 3491
        Me.vPE241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE235
        '
        Me.vPE235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE235.Location = New System.Drawing.Point(788, 552)
        Me.vPE235.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE235.Name = "vPE235"
        Me.vPE235.Size = New System.Drawing.Size(57, 23)
        Me.vPE235.TabIndex = 3485
        Me.vPE235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE237
        '
        Me.vPE237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE237.Location = New System.Drawing.Point(926, 552)
        Me.vPE237.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE237.Name = "vPE237"
        Me.vPE237.Size = New System.Drawing.Size(57, 23)
        Me.vPE237.TabIndex = 3487
        Me.vPE237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE238
        '
        Me.vPE238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE238.Location = New System.Drawing.Point(995, 552)
        Me.vPE238.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE238.Name = "vPE238"
        Me.vPE238.Size = New System.Drawing.Size(57, 23)
        Me.vPE238.TabIndex = 3488
        Me.vPE238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE239
        '
        Me.vPE239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE239.Location = New System.Drawing.Point(1064, 552)
        Me.vPE239.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE239.Name = "vPE239"
        Me.vPE239.Size = New System.Drawing.Size(57, 23)
        Me.vPE239.TabIndex = 3489
        Me.vPE239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE240
        '
        Me.vPE240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE240.Location = New System.Drawing.Point(1133, 552)
        Me.vPE240.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE240.Name = "vPE240"
        Me.vPE240.Size = New System.Drawing.Size(57, 23)
        Me.vPE240.TabIndex = 3490
        Me.vPE240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE063
        '
        Me.vPE063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE063.Location = New System.Drawing.Point(995, 321)
        Me.vPE063.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE063.Name = "vPE063"
        Me.vPE063.Size = New System.Drawing.Size(57, 23)
        Me.vPE063.TabIndex = 3313
        Me.vPE063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE060
        '
        Me.vPE060.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE060.Location = New System.Drawing.Point(788, 321)
        Me.vPE060.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE060.Name = "vPE060"
        Me.vPE060.Size = New System.Drawing.Size(57, 23)
        Me.vPE060.TabIndex = 3310
        Me.vPE060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE062
        '
        Me.vPE062.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE062.Location = New System.Drawing.Point(926, 321)
        Me.vPE062.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE062.Name = "vPE062"
        Me.vPE062.Size = New System.Drawing.Size(57, 23)
        Me.vPE062.TabIndex = 3312
        Me.vPE062.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE064
        '
        Me.vPE064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE064.Location = New System.Drawing.Point(1064, 321)
        Me.vPE064.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE064.Name = "vPE064"
        Me.vPE064.Size = New System.Drawing.Size(57, 23)
        Me.vPE064.TabIndex = 3314
        Me.vPE064.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE065
        '
        Me.vPE065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE065.Location = New System.Drawing.Point(1133, 321)
        Me.vPE065.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE065.Name = "vPE065"
        Me.vPE065.Size = New System.Drawing.Size(57, 23)
        Me.vPE065.TabIndex = 3315
        Me.vPE065.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE090
        '
        Me.vPE090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE090.Location = New System.Drawing.Point(1133, 354)
        Me.vPE090.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE090.Name = "vPE090"
        Me.vPE090.Size = New System.Drawing.Size(57, 23)
        Me.vPE090.TabIndex = 3340
        Me.vPE090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE089
        '
        Me.vPE089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE089.Location = New System.Drawing.Point(1064, 354)
        Me.vPE089.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE089.Name = "vPE089"
        Me.vPE089.Size = New System.Drawing.Size(57, 23)
        Me.vPE089.TabIndex = 3339
        Me.vPE089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE210
        '
        Me.vPE210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE210.Location = New System.Drawing.Point(788, 519)
        Me.vPE210.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE210.Name = "vPE210"
        Me.vPE210.Size = New System.Drawing.Size(57, 23)
        Me.vPE210.TabIndex = 3460
        Me.vPE210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE212
        '
        Me.vPE212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE212.Location = New System.Drawing.Point(926, 519)
        Me.vPE212.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE212.Name = "vPE212"
        Me.vPE212.Size = New System.Drawing.Size(57, 23)
        Me.vPE212.TabIndex = 3462
        Me.vPE212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE213
        '
        Me.vPE213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE213.Location = New System.Drawing.Point(995, 519)
        Me.vPE213.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE213.Name = "vPE213"
        Me.vPE213.Size = New System.Drawing.Size(57, 23)
        Me.vPE213.TabIndex = 3463
        Me.vPE213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE214
        '
        Me.vPE214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE214.Location = New System.Drawing.Point(1064, 519)
        Me.vPE214.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE214.Name = "vPE214"
        Me.vPE214.Size = New System.Drawing.Size(57, 23)
        Me.vPE214.TabIndex = 3464
        Me.vPE214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE215
        '
        Me.vPE215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE215.Location = New System.Drawing.Point(1133, 519)
        Me.vPE215.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE215.Name = "vPE215"
        Me.vPE215.Size = New System.Drawing.Size(57, 23)
        Me.vPE215.TabIndex = 3465
        Me.vPE215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE185
        '
        Me.vPE185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE185.Location = New System.Drawing.Point(788, 486)
        Me.vPE185.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE185.Name = "vPE185"
        Me.vPE185.Size = New System.Drawing.Size(57, 23)
        Me.vPE185.TabIndex = 3435
        Me.vPE185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE187
        '
        Me.vPE187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE187.Location = New System.Drawing.Point(926, 486)
        Me.vPE187.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE187.Name = "vPE187"
        Me.vPE187.Size = New System.Drawing.Size(57, 23)
        Me.vPE187.TabIndex = 3437
        Me.vPE187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE188
        '
        Me.vPE188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE188.Location = New System.Drawing.Point(995, 486)
        Me.vPE188.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE188.Name = "vPE188"
        Me.vPE188.Size = New System.Drawing.Size(57, 23)
        Me.vPE188.TabIndex = 3438
        Me.vPE188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE085
        '
        Me.vPE085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE085.Location = New System.Drawing.Point(788, 354)
        Me.vPE085.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE085.Name = "vPE085"
        Me.vPE085.Size = New System.Drawing.Size(57, 23)
        Me.vPE085.TabIndex = 3335
        Me.vPE085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE087
        '
        Me.vPE087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE087.Location = New System.Drawing.Point(926, 354)
        Me.vPE087.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE087.Name = "vPE087"
        Me.vPE087.Size = New System.Drawing.Size(57, 23)
        Me.vPE087.TabIndex = 3337
        Me.vPE087.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE088
        '
        Me.vPE088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE088.Location = New System.Drawing.Point(995, 354)
        Me.vPE088.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE088.Name = "vPE088"
        Me.vPE088.Size = New System.Drawing.Size(57, 23)
        Me.vPE088.TabIndex = 3338
        Me.vPE088.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE115
        '
        Me.vPE115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE115.Location = New System.Drawing.Point(1133, 387)
        Me.vPE115.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE115.Name = "vPE115"
        Me.vPE115.Size = New System.Drawing.Size(57, 23)
        Me.vPE115.TabIndex = 3365
        Me.vPE115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE189
        '
        Me.vPE189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE189.Location = New System.Drawing.Point(1064, 486)
        Me.vPE189.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE189.Name = "vPE189"
        Me.vPE189.Size = New System.Drawing.Size(57, 23)
        Me.vPE189.TabIndex = 3439
        Me.vPE189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE190
        '
        Me.vPE190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE190.Location = New System.Drawing.Point(1133, 486)
        Me.vPE190.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE190.Name = "vPE190"
        Me.vPE190.Size = New System.Drawing.Size(57, 23)
        Me.vPE190.TabIndex = 3440
        Me.vPE190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE140
        '
        Me.vPE140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE140.Location = New System.Drawing.Point(1133, 420)
        Me.vPE140.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE140.Name = "vPE140"
        Me.vPE140.Size = New System.Drawing.Size(57, 23)
        Me.vPE140.TabIndex = 3390
        Me.vPE140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE165
        '
        Me.vPE165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE165.Location = New System.Drawing.Point(1133, 453)
        Me.vPE165.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE165.Name = "vPE165"
        Me.vPE165.Size = New System.Drawing.Size(57, 23)
        Me.vPE165.TabIndex = 3415
        Me.vPE165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE112
        '
        Me.vPE112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE112.Location = New System.Drawing.Point(926, 387)
        Me.vPE112.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE112.Name = "vPE112"
        Me.vPE112.Size = New System.Drawing.Size(57, 23)
        Me.vPE112.TabIndex = 3362
        Me.vPE112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE137
        '
        Me.vPE137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE137.Location = New System.Drawing.Point(926, 420)
        Me.vPE137.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE137.Name = "vPE137"
        Me.vPE137.Size = New System.Drawing.Size(57, 23)
        Me.vPE137.TabIndex = 3387
        Me.vPE137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE162
        '
        Me.vPE162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE162.Location = New System.Drawing.Point(926, 453)
        Me.vPE162.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE162.Name = "vPE162"
        Me.vPE162.Size = New System.Drawing.Size(57, 23)
        Me.vPE162.TabIndex = 3412
        Me.vPE162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE110
        '
        Me.vPE110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE110.Location = New System.Drawing.Point(788, 387)
        Me.vPE110.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE110.Name = "vPE110"
        Me.vPE110.Size = New System.Drawing.Size(57, 23)
        Me.vPE110.TabIndex = 3360
        Me.vPE110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE135
        '
        Me.vPE135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE135.Location = New System.Drawing.Point(788, 420)
        Me.vPE135.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE135.Name = "vPE135"
        Me.vPE135.Size = New System.Drawing.Size(57, 23)
        Me.vPE135.TabIndex = 3385
        Me.vPE135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE160
        '
        Me.vPE160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE160.Location = New System.Drawing.Point(788, 453)
        Me.vPE160.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE160.Name = "vPE160"
        Me.vPE160.Size = New System.Drawing.Size(57, 23)
        Me.vPE160.TabIndex = 3410
        Me.vPE160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE113
        '
        Me.vPE113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE113.Location = New System.Drawing.Point(995, 387)
        Me.vPE113.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE113.Name = "vPE113"
        Me.vPE113.Size = New System.Drawing.Size(57, 23)
        Me.vPE113.TabIndex = 3363
        Me.vPE113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE114
        '
        Me.vPE114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE114.Location = New System.Drawing.Point(1064, 387)
        Me.vPE114.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE114.Name = "vPE114"
        Me.vPE114.Size = New System.Drawing.Size(57, 23)
        Me.vPE114.TabIndex = 3364
        Me.vPE114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE138
        '
        Me.vPE138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE138.Location = New System.Drawing.Point(995, 420)
        Me.vPE138.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE138.Name = "vPE138"
        Me.vPE138.Size = New System.Drawing.Size(57, 23)
        Me.vPE138.TabIndex = 3388
        Me.vPE138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE163
        '
        Me.vPE163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE163.Location = New System.Drawing.Point(995, 453)
        Me.vPE163.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE163.Name = "vPE163"
        Me.vPE163.Size = New System.Drawing.Size(57, 23)
        Me.vPE163.TabIndex = 3413
        Me.vPE163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE139
        '
        Me.vPE139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE139.Location = New System.Drawing.Point(1064, 420)
        Me.vPE139.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE139.Name = "vPE139"
        Me.vPE139.Size = New System.Drawing.Size(57, 23)
        Me.vPE139.TabIndex = 3389
        Me.vPE139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE164
        '
        Me.vPE164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE164.Location = New System.Drawing.Point(1064, 453)
        Me.vPE164.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE164.Name = "vPE164"
        Me.vPE164.Size = New System.Drawing.Size(57, 23)
        Me.vPE164.TabIndex = 3414
        Me.vPE164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE025
        '
        Me.vPE025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE025.Location = New System.Drawing.Point(1823, 255)
        Me.vPE025.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE025.Name = "vPE025"
        Me.vPE025.Size = New System.Drawing.Size(57, 23)
        Me.vPE025.TabIndex = 3275
        Me.vPE025.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE050
        '
        Me.vPE050.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE050.Location = New System.Drawing.Point(1823, 288)
        Me.vPE050.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE050.Name = "vPE050"
        Me.vPE050.Size = New System.Drawing.Size(57, 23)
        Me.vPE050.TabIndex = 3300
        Me.vPE050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE075
        '
        Me.vPE075.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE075.Location = New System.Drawing.Point(1823, 321)
        Me.vPE075.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE075.Name = "vPE075"
        Me.vPE075.Size = New System.Drawing.Size(57, 23)
        Me.vPE075.TabIndex = 3325
        Me.vPE075.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE100
        '
        Me.vPE100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE100.Location = New System.Drawing.Point(1823, 354)
        Me.vPE100.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE100.Name = "vPE100"
        Me.vPE100.Size = New System.Drawing.Size(57, 23)
        Me.vPE100.TabIndex = 3350
        Me.vPE100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE125
        '
        Me.vPE125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE125.Location = New System.Drawing.Point(1823, 387)
        Me.vPE125.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE125.Name = "vPE125"
        Me.vPE125.Size = New System.Drawing.Size(57, 23)
        Me.vPE125.TabIndex = 3375
        Me.vPE125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE150
        '
        Me.vPE150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE150.Location = New System.Drawing.Point(1823, 420)
        Me.vPE150.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE150.Name = "vPE150"
        Me.vPE150.Size = New System.Drawing.Size(57, 23)
        Me.vPE150.TabIndex = 3400
        Me.vPE150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE175
        '
        Me.vPE175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE175.Location = New System.Drawing.Point(1823, 453)
        Me.vPE175.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE175.Name = "vPE175"
        Me.vPE175.Size = New System.Drawing.Size(57, 23)
        Me.vPE175.TabIndex = 3425
        Me.vPE175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE200
        '
        Me.vPE200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE200.Location = New System.Drawing.Point(1823, 486)
        Me.vPE200.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE200.Name = "vPE200"
        Me.vPE200.Size = New System.Drawing.Size(57, 23)
        Me.vPE200.TabIndex = 3450
        Me.vPE200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE225
        '
        Me.vPE225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE225.Location = New System.Drawing.Point(1823, 519)
        Me.vPE225.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE225.Name = "vPE225"
        Me.vPE225.Size = New System.Drawing.Size(57, 23)
        Me.vPE225.TabIndex = 3475
        Me.vPE225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE250
        '
        Me.vPE250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE250.Location = New System.Drawing.Point(1823, 552)
        Me.vPE250.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE250.Name = "vPE250"
        Me.vPE250.Size = New System.Drawing.Size(57, 23)
        Me.vPE250.TabIndex = 3500
        Me.vPE250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE275
        '
        Me.vPE275.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE275.Location = New System.Drawing.Point(1823, 585)
        Me.vPE275.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE275.Name = "vPE275"
        Me.vPE275.ReadOnly = True
        Me.vPE275.Size = New System.Drawing.Size(57, 23)
        Me.vPE275.TabIndex = 3515
        Me.vPE275.TabStop = False
        Me.vPE275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE268
        '
        Me.vPE268.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE268.Location = New System.Drawing.Point(1340, 585)
        Me.vPE268.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE268.Name = "vPE268"
        Me.vPE268.ReadOnly = True
        Me.vPE268.Size = New System.Drawing.Size(57, 23)
        Me.vPE268.TabIndex = 3518
        Me.vPE268.TabStop = False
        Me.vPE268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE269
        '
        Me.vPE269.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE269.Location = New System.Drawing.Point(1409, 585)
        Me.vPE269.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE269.Name = "vPE269"
        Me.vPE269.ReadOnly = True
        Me.vPE269.Size = New System.Drawing.Size(57, 23)
        Me.vPE269.TabIndex = 3519
        Me.vPE269.TabStop = False
        Me.vPE269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE270
        '
        Me.vPE270.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE270.Location = New System.Drawing.Point(1478, 585)
        Me.vPE270.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE270.Name = "vPE270"
        Me.vPE270.ReadOnly = True
        Me.vPE270.Size = New System.Drawing.Size(57, 23)
        Me.vPE270.TabIndex = 3510
        Me.vPE270.TabStop = False
        Me.vPE270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE271
        '
        Me.vPE271.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))

    End Sub

End Class
