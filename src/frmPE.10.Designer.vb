Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'vPE271
        '
        Me.vPE271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE271.Location = New System.Drawing.Point(1547, 585)
        Me.vPE271.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE271.Name = "vPE271"
        Me.vPE271.ReadOnly = True
        Me.vPE271.Size = New System.Drawing.Size(57, 23)
        Me.vPE271.TabIndex = 3511
        Me.vPE271.TabStop = False
        Me.vPE271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE272
        '
        Me.vPE272.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE272.Location = New System.Drawing.Point(1616, 585)
        Me.vPE272.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE272.Name = "vPE272"
        Me.vPE272.ReadOnly = True
        Me.vPE272.Size = New System.Drawing.Size(57, 23)
        Me.vPE272.TabIndex = 3512
        Me.vPE272.TabStop = False
        Me.vPE272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE273
        '
        Me.vPE273.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE273.Location = New System.Drawing.Point(1685, 585)
        Me.vPE273.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE273.Name = "vPE273"
        Me.vPE273.ReadOnly = True
        Me.vPE273.Size = New System.Drawing.Size(57, 23)
        Me.vPE273.TabIndex = 3513
        Me.vPE273.TabStop = False
        Me.vPE273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE274
        '
        Me.vPE274.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE274.Location = New System.Drawing.Point(1754, 585)
        Me.vPE274.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE274.Name = "vPE274"
        Me.vPE274.ReadOnly = True
        Me.vPE274.Size = New System.Drawing.Size(57, 23)
        Me.vPE274.TabIndex = 3514
        Me.vPE274.TabStop = False
        Me.vPE274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE018
        '
        Me.vPE018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE018.Location = New System.Drawing.Point(1340, 255)
        Me.vPE018.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE018.Name = "vPE018"
        Me.vPE018.Size = New System.Drawing.Size(57, 23)
        Me.vPE018.TabIndex = 3268
        Me.vPE018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE019
        '
        Me.vPE019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE019.Location = New System.Drawing.Point(1409, 255)
        Me.vPE019.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE019.Name = "vPE019"
        Me.vPE019.Size = New System.Drawing.Size(57, 23)
        Me.vPE019.TabIndex = 3269
        Me.vPE019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE020
        '
        Me.vPE020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE020.Location = New System.Drawing.Point(1478, 255)
        Me.vPE020.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE020.Name = "vPE020"
        Me.vPE020.Size = New System.Drawing.Size(57, 23)
        Me.vPE020.TabIndex = 3270
        Me.vPE020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE021
        '
        Me.vPE021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE021.Location = New System.Drawing.Point(1547, 255)
        Me.vPE021.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE021.Name = "vPE021"
        Me.vPE021.Size = New System.Drawing.Size(57, 23)
        Me.vPE021.TabIndex = 3271
        Me.vPE021.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE022
        '
        Me.vPE022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE022.Location = New System.Drawing.Point(1616, 255)
        Me.vPE022.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE022.Name = "vPE022"
        Me.vPE022.Size = New System.Drawing.Size(57, 23)
        Me.vPE022.TabIndex = 3272
        Me.vPE022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE024
        '
        Me.vPE024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE024.Location = New System.Drawing.Point(1754, 255)
        Me.vPE024.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE024.Name = "vPE024"
        Me.vPE024.Size = New System.Drawing.Size(57, 23)
        Me.vPE024.TabIndex = 3274
        Me.vPE024.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE049
        '
        Me.vPE049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE049.Location = New System.Drawing.Point(1754, 288)
        Me.vPE049.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE049.Name = "vPE049"
        Me.vPE049.Size = New System.Drawing.Size(57, 23)
        Me.vPE049.TabIndex = 3299
        Me.vPE049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE074
        '
        Me.vPE074.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE074.Location = New System.Drawing.Point(1754, 321)
        Me.vPE074.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE074.Name = "vPE074"
        Me.vPE074.Size = New System.Drawing.Size(57, 23)
        Me.vPE074.TabIndex = 3324
        Me.vPE074.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE099
        '
        Me.vPE099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE099.Location = New System.Drawing.Point(1754, 354)
        Me.vPE099.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE099.Name = "vPE099"
        Me.vPE099.Size = New System.Drawing.Size(57, 23)
        Me.vPE099.TabIndex = 3349
        Me.vPE099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE124
        '
        Me.vPE124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE124.Location = New System.Drawing.Point(1754, 387)
        Me.vPE124.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE124.Name = "vPE124"
        Me.vPE124.Size = New System.Drawing.Size(57, 23)
        Me.vPE124.TabIndex = 3374
        Me.vPE124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE149
        '
        Me.vPE149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE149.Location = New System.Drawing.Point(1754, 420)
        Me.vPE149.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE149.Name = "vPE149"
        Me.vPE149.Size = New System.Drawing.Size(57, 23)
        Me.vPE149.TabIndex = 3399
        Me.vPE149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE174
        '
        Me.vPE174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE174.Location = New System.Drawing.Point(1754, 453)
        Me.vPE174.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE174.Name = "vPE174"
        Me.vPE174.Size = New System.Drawing.Size(57, 23)
        Me.vPE174.TabIndex = 3424
        Me.vPE174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE199
        '
        Me.vPE199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE199.Location = New System.Drawing.Point(1754, 486)
        Me.vPE199.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE199.Name = "vPE199"
        Me.vPE199.Size = New System.Drawing.Size(57, 23)
        Me.vPE199.TabIndex = 3449
        Me.vPE199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE224
        '
        Me.vPE224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE224.Location = New System.Drawing.Point(1754, 519)
        Me.vPE224.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE224.Name = "vPE224"
        Me.vPE224.Size = New System.Drawing.Size(57, 23)
        Me.vPE224.TabIndex = 3474
        Me.vPE224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE249
        '
        Me.vPE249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE249.Location = New System.Drawing.Point(1754, 552)
        Me.vPE249.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE249.Name = "vPE249"
        Me.vPE249.Size = New System.Drawing.Size(57, 23)
        Me.vPE249.TabIndex = 3499
        Me.vPE249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE043
        '
        Me.vPE043.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE043.Location = New System.Drawing.Point(1340, 288)
        Me.vPE043.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE043.Name = "vPE043"
        Me.vPE043.Size = New System.Drawing.Size(57, 23)
        Me.vPE043.TabIndex = 3293
        Me.vPE043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE045
        '
        Me.vPE045.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE045.Location = New System.Drawing.Point(1478, 288)
        Me.vPE045.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE045.Name = "vPE045"
        Me.vPE045.Size = New System.Drawing.Size(57, 23)
        Me.vPE045.TabIndex = 3295
        Me.vPE045.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE044
        '
        Me.vPE044.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE044.Location = New System.Drawing.Point(1409, 288)
        Me.vPE044.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE044.Name = "vPE044"
        Me.vPE044.Size = New System.Drawing.Size(57, 23)
        Me.vPE044.TabIndex = 3294
        Me.vPE044.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE023
        '
        Me.vPE023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE023.Location = New System.Drawing.Point(1685, 255)
        Me.vPE023.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE023.Name = "vPE023"
        Me.vPE023.Size = New System.Drawing.Size(57, 23)
        Me.vPE023.TabIndex = 3273
        Me.vPE023.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE046
        '
        Me.vPE046.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE046.Location = New System.Drawing.Point(1547, 288)
        Me.vPE046.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE046.Name = "vPE046"
        Me.vPE046.Size = New System.Drawing.Size(57, 23)
        Me.vPE046.TabIndex = 3296
        Me.vPE046.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE047
        '
        Me.vPE047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE047.Location = New System.Drawing.Point(1616, 288)
        Me.vPE047.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE047.Name = "vPE047"
        Me.vPE047.Size = New System.Drawing.Size(57, 23)
        Me.vPE047.TabIndex = 3297
        Me.vPE047.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE048
        '
        Me.vPE048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE048.Location = New System.Drawing.Point(1685, 288)
        Me.vPE048.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE048.Name = "vPE048"
        Me.vPE048.Size = New System.Drawing.Size(57, 23)
        Me.vPE048.TabIndex = 3298
        Me.vPE048.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE073
        '
        Me.vPE073.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE073.Location = New System.Drawing.Point(1685, 321)
        Me.vPE073.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE073.Name = "vPE073"
        Me.vPE073.Size = New System.Drawing.Size(57, 23)
        Me.vPE073.TabIndex = 3323
        Me.vPE073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE098
        '
        Me.vPE098.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE098.Location = New System.Drawing.Point(1685, 354)
        Me.vPE098.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE098.Name = "vPE098"
        Me.vPE098.Size = New System.Drawing.Size(57, 23)
        Me.vPE098.TabIndex = 3348
        Me.vPE098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE123
        '
        Me.vPE123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE123.Location = New System.Drawing.Point(1685, 387)
        Me.vPE123.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE123.Name = "vPE123"
        Me.vPE123.Size = New System.Drawing.Size(57, 23)
        Me.vPE123.TabIndex = 3373
        Me.vPE123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE148
        '
        Me.vPE148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE148.Location = New System.Drawing.Point(1685, 420)
        Me.vPE148.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE148.Name = "vPE148"
        Me.vPE148.Size = New System.Drawing.Size(57, 23)
        Me.vPE148.TabIndex = 3398
        Me.vPE148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE173
        '
        Me.vPE173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE173.Location = New System.Drawing.Point(1685, 453)
        Me.vPE173.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE173.Name = "vPE173"
        Me.vPE173.Size = New System.Drawing.Size(57, 23)
        Me.vPE173.TabIndex = 3423
        Me.vPE173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE198
        '
        Me.vPE198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE198.Location = New System.Drawing.Point(1685, 486)
        Me.vPE198.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE198.Name = "vPE198"
        Me.vPE198.Size = New System.Drawing.Size(57, 23)
        Me.vPE198.TabIndex = 3448
        Me.vPE198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE223
        '
        Me.vPE223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE223.Location = New System.Drawing.Point(1685, 519)
        Me.vPE223.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE223.Name = "vPE223"
        Me.vPE223.Size = New System.Drawing.Size(57, 23)
        Me.vPE223.TabIndex = 3473
        Me.vPE223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE248
        '
        Me.vPE248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE248.Location = New System.Drawing.Point(1685, 552)
        Me.vPE248.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE248.Name = "vPE248"
        Me.vPE248.Size = New System.Drawing.Size(57, 23)
        Me.vPE248.TabIndex = 3498
        Me.vPE248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE068
        '
        Me.vPE068.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE068.Location = New System.Drawing.Point(1340, 321)
        Me.vPE068.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE068.Name = "vPE068"
        Me.vPE068.Size = New System.Drawing.Size(57, 23)
        Me.vPE068.TabIndex = 3318
        Me.vPE068.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE069
        '
        Me.vPE069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE069.Location = New System.Drawing.Point(1409, 321)
        Me.vPE069.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE069.Name = "vPE069"
        Me.vPE069.Size = New System.Drawing.Size(57, 23)
        Me.vPE069.TabIndex = 3319
        Me.vPE069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE070
        '
        Me.vPE070.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE070.Location = New System.Drawing.Point(1478, 321)
        Me.vPE070.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE070.Name = "vPE070"
        Me.vPE070.Size = New System.Drawing.Size(57, 23)
        Me.vPE070.TabIndex = 3320
        Me.vPE070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE071
        '
        Me.vPE071.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE071.Location = New System.Drawing.Point(1547, 321)
        Me.vPE071.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE071.Name = "vPE071"
        Me.vPE071.Size = New System.Drawing.Size(57, 23)
        Me.vPE071.TabIndex = 3321
        Me.vPE071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE072
        '
        Me.vPE072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE072.Location = New System.Drawing.Point(1616, 321)
        Me.vPE072.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE072.Name = "vPE072"
        Me.vPE072.Size = New System.Drawing.Size(57, 23)
        Me.vPE072.TabIndex = 3322
        Me.vPE072.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE097
        '
        Me.vPE097.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE097.Location = New System.Drawing.Point(1616, 354)
        Me.vPE097.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE097.Name = "vPE097"
        Me.vPE097.Size = New System.Drawing.Size(57, 23)
        Me.vPE097.TabIndex = 3347
        Me.vPE097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE093
        '
        Me.vPE093.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE093.Location = New System.Drawing.Point(1340, 354)
        Me.vPE093.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE093.Name = "vPE093"
        Me.vPE093.Size = New System.Drawing.Size(57, 23)
        Me.vPE093.TabIndex = 3343
        Me.vPE093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE094
        '
        Me.vPE094.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE094.Location = New System.Drawing.Point(1409, 354)
        Me.vPE094.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE094.Name = "vPE094"
        Me.vPE094.Size = New System.Drawing.Size(57, 23)
        Me.vPE094.TabIndex = 3344
        Me.vPE094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE095
        '
        Me.vPE095.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE095.Location = New System.Drawing.Point(1478, 354)
        Me.vPE095.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE095.Name = "vPE095"
        Me.vPE095.Size = New System.Drawing.Size(57, 23)
        Me.vPE095.TabIndex = 3345
        Me.vPE095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE096
        '
        Me.vPE096.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE096.Location = New System.Drawing.Point(1547, 354)
        Me.vPE096.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE096.Name = "vPE096"
        Me.vPE096.Size = New System.Drawing.Size(57, 23)
        Me.vPE096.TabIndex = 3346
        Me.vPE096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE243
        '
        Me.vPE243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE243.Location = New System.Drawing.Point(1340, 552)
        Me.vPE243.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE243.Name = "vPE243"
        Me.vPE243.Size = New System.Drawing.Size(57, 23)
        Me.vPE243.TabIndex = 3493
        Me.vPE243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE218
        '
        Me.vPE218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE218.Location = New System.Drawing.Point(1340, 519)
        Me.vPE218.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE218.Name = "vPE218"
        Me.vPE218.Size = New System.Drawing.Size(57, 23)
        Me.vPE218.TabIndex = 3468
        Me.vPE218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE219
        '
        Me.vPE219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE219.Location = New System.Drawing.Point(1409, 519)
        Me.vPE219.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE219.Name = "vPE219"
        Me.vPE219.Size = New System.Drawing.Size(57, 23)
        Me.vPE219.TabIndex = 3469
        Me.vPE219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE244
        '
        Me.vPE244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE244.Location = New System.Drawing.Point(1409, 552)
        Me.vPE244.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE244.Name = "vPE244"
        Me.vPE244.Size = New System.Drawing.Size(57, 23)
        Me.vPE244.TabIndex = 3494
        Me.vPE244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE220
        '
        Me.vPE220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE220.Location = New System.Drawing.Point(1478, 519)
        Me.vPE220.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE220.Name = "vPE220"
        Me.vPE220.Size = New System.Drawing.Size(57, 23)
        Me.vPE220.TabIndex = 3470
        Me.vPE220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE245
        '
        Me.vPE245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE245.Location = New System.Drawing.Point(1478, 552)
        Me.vPE245.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE245.Name = "vPE245"
        Me.vPE245.Size = New System.Drawing.Size(57, 23)
        Me.vPE245.TabIndex = 3495
        Me.vPE245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE221
        '
        Me.vPE221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE221.Location = New System.Drawing.Point(1547, 519)
        Me.vPE221.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE221.Name = "vPE221"
        Me.vPE221.Size = New System.Drawing.Size(57, 23)
        Me.vPE221.TabIndex = 3471
        Me.vPE221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE246
        '
        Me.vPE246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE246.Location = New System.Drawing.Point(1547, 552)
        Me.vPE246.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE246.Name = "vPE246"
        Me.vPE246.Size = New System.Drawing.Size(57, 23)
        Me.vPE246.TabIndex = 3496
        Me.vPE246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE222
        '
        Me.vPE222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE222.Location = New System.Drawing.Point(1616, 519)
        Me.vPE222.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE222.Name = "vPE222"
        Me.vPE222.Size = New System.Drawing.Size(57, 23)
        Me.vPE222.TabIndex = 3472
        Me.vPE222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE247
        '
        Me.vPE247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE247.Location = New System.Drawing.Point(1616, 552)
        Me.vPE247.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE247.Name = "vPE247"
        Me.vPE247.Size = New System.Drawing.Size(57, 23)
        Me.vPE247.TabIndex = 3497
        Me.vPE247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE122
        '
        Me.vPE122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE122.Location = New System.Drawing.Point(1616, 387)
        Me.vPE122.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE122.Name = "vPE122"
        Me.vPE122.Size = New System.Drawing.Size(57, 23)
        Me.vPE122.TabIndex = 3372
        Me.vPE122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE147
        '
        Me.vPE147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE147.Location = New System.Drawing.Point(1616, 420)
        Me.vPE147.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE147.Name = "vPE147"
        Me.vPE147.Size = New System.Drawing.Size(57, 23)
        Me.vPE147.TabIndex = 3397
        Me.vPE147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE172
        '
        Me.vPE172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE172.Location = New System.Drawing.Point(1616, 453)
        Me.vPE172.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE172.Name = "vPE172"
        Me.vPE172.Size = New System.Drawing.Size(57, 23)
        Me.vPE172.TabIndex = 3422
        Me.vPE172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE197
        '
        Me.vPE197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE197.Location = New System.Drawing.Point(1616, 486)
        Me.vPE197.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE197.Name = "vPE197"
        Me.vPE197.Size = New System.Drawing.Size(57, 23)
        Me.vPE197.TabIndex = 3447
        Me.vPE197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE193
        '
        Me.vPE193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE193.Location = New System.Drawing.Point(1340, 486)
        Me.vPE193.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE193.Name = "vPE193"
        Me.vPE193.Size = New System.Drawing.Size(57, 23)
        Me.vPE193.TabIndex = 3443
        Me.vPE193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE194
        '
        Me.vPE194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE194.Location = New System.Drawing.Point(1409, 486)
        Me.vPE194.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE194.Name = "vPE194"
        Me.vPE194.Size = New System.Drawing.Size(57, 23)
        Me.vPE194.TabIndex = 3444
        Me.vPE194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE195
        '
        Me.vPE195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE195.Location = New System.Drawing.Point(1478, 486)
        Me.vPE195.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE195.Name = "vPE195"
        Me.vPE195.Size = New System.Drawing.Size(57, 23)
        Me.vPE195.TabIndex = 3445
        Me.vPE195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE196
        '
        Me.vPE196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE196.Location = New System.Drawing.Point(1547, 486)
        Me.vPE196.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE196.Name = "vPE196"
        Me.vPE196.Size = New System.Drawing.Size(57, 23)
        Me.vPE196.TabIndex = 3446
        Me.vPE196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE118
        '
        Me.vPE118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE118.Location = New System.Drawing.Point(1340, 387)
        Me.vPE118.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE118.Name = "vPE118"
        Me.vPE118.Size = New System.Drawing.Size(57, 23)
        Me.vPE118.TabIndex = 3368
        Me.vPE118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE143
        '
        Me.vPE143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE143.Location = New System.Drawing.Point(1340, 420)
        Me.vPE143.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE143.Name = "vPE143"
        Me.vPE143.Size = New System.Drawing.Size(57, 23)
        Me.vPE143.TabIndex = 3393
        Me.vPE143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE168
        '
        Me.vPE168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE168.Location = New System.Drawing.Point(1340, 453)
        Me.vPE168.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE168.Name = "vPE168"
        Me.vPE168.Size = New System.Drawing.Size(57, 23)
        Me.vPE168.TabIndex = 3418
        Me.vPE168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE121
        '
        Me.vPE121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE121.Location = New System.Drawing.Point(1547, 387)
        Me.vPE121.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE121.Name = "vPE121"
        Me.vPE121.Size = New System.Drawing.Size(57, 23)
        Me.vPE121.TabIndex = 3371
        Me.vPE121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE146
        '
        Me.vPE146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE146.Location = New System.Drawing.Point(1547, 420)
        Me.vPE146.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE146.Name = "vPE146"
        Me.vPE146.Size = New System.Drawing.Size(57, 23)
        Me.vPE146.TabIndex = 3396
        Me.vPE146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE171
        '
        Me.vPE171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE171.Location = New System.Drawing.Point(1547, 453)
        Me.vPE171.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE171.Name = "vPE171"
        Me.vPE171.Size = New System.Drawing.Size(57, 23)
        Me.vPE171.TabIndex = 3421
        Me.vPE171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE169
        '
        Me.vPE169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE169.Location = New System.Drawing.Point(1409, 453)
        Me.vPE169.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE169.Name = "vPE169"
        Me.vPE169.Size = New System.Drawing.Size(57, 23)
        Me.vPE169.TabIndex = 3419
        Me.vPE169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE170
        '
        Me.vPE170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE170.Location = New System.Drawing.Point(1478, 453)
        Me.vPE170.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE170.Name = "vPE170"
        Me.vPE170.Size = New System.Drawing.Size(57, 23)
        Me.vPE170.TabIndex = 3420
        Me.vPE170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE120
        '
        Me.vPE120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE120.Location = New System.Drawing.Point(1478, 387)
        Me.vPE120.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE120.Name = "vPE120"
        Me.vPE120.Size = New System.Drawing.Size(57, 23)
        Me.vPE120.TabIndex = 3370
        Me.vPE120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE145
        '
        Me.vPE145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE145.Location = New System.Drawing.Point(1478, 420)
        Me.vPE145.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE145.Name = "vPE145"
        Me.vPE145.Size = New System.Drawing.Size(57, 23)
        Me.vPE145.TabIndex = 3395
        Me.vPE145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE119
        '
        Me.vPE119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE119.Location = New System.Drawing.Point(1409, 387)
        Me.vPE119.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE119.Name = "vPE119"
        Me.vPE119.Size = New System.Drawing.Size(57, 23)
        Me.vPE119.TabIndex = 3369
        Me.vPE119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE144
        '
        Me.vPE144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE144.Location = New System.Drawing.Point(1409, 420)
        Me.vPE144.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE144.Name = "vPE144"
        Me.vPE144.Size = New System.Drawing.Size(57, 23)
        Me.vPE144.TabIndex = 3394
        Me.vPE144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE264
        '
        Me.vPE264.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE264.Location = New System.Drawing.Point(1064, 585)
        Me.vPE264.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE264.Name = "vPE264"
        Me.vPE264.ReadOnly = True
        Me.vPE264.Size = New System.Drawing.Size(57, 23)
        Me.vPE264.TabIndex = 3514
        Me.vPE264.TabStop = False
        Me.vPE264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE036
        '
        Me.vPE036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE036.Location = New System.Drawing.Point(857, 288)
        Me.vPE036.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE036.Name = "vPE036"
        Me.vPE036.Size = New System.Drawing.Size(57, 23)
        Me.vPE036.TabIndex = 3286
        Me.vPE036.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE061
        '
        Me.vPE061.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE061.Location = New System.Drawing.Point(857, 321)
        Me.vPE061.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE061.Name = "vPE061"
        Me.vPE061.Size = New System.Drawing.Size(57, 23)
        Me.vPE061.TabIndex = 3311
        Me.vPE061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE086
        '
        Me.vPE086.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE086.Location = New System.Drawing.Point(857, 354)
        Me.vPE086.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE086.Name = "vPE086"
        Me.vPE086.Size = New System.Drawing.Size(57, 23)
        Me.vPE086.TabIndex = 3336
        Me.vPE086.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE111
        '
        Me.vPE111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE111.Location = New System.Drawing.Point(857, 387)
        Me.vPE111.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE111.Name = "vPE111"
        Me.vPE111.Size = New System.Drawing.Size(57, 23)
        Me.vPE111.TabIndex = 3361
        Me.vPE111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE136
        '
        Me.vPE136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE136.Location = New System.Drawing.Point(857, 420)
        Me.vPE136.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE136.Name = "vPE136"
        Me.vPE136.Size = New System.Drawing.Size(57, 23)
        Me.vPE136.TabIndex = 3386
        Me.vPE136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE161
        '
        Me.vPE161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE161.Location = New System.Drawing.Point(857, 453)
        Me.vPE161.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE161.Name = "vPE161"
        Me.vPE161.Size = New System.Drawing.Size(57, 23)
        Me.vPE161.TabIndex = 3411
        Me.vPE161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE186
        '
        Me.vPE186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE186.Location = New System.Drawing.Point(857, 486)
        Me.vPE186.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE186.Name = "vPE186"
        Me.vPE186.Size = New System.Drawing.Size(57, 23)
        Me.vPE186.TabIndex = 3436
        Me.vPE186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE211
        '
        Me.vPE211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE211.Location = New System.Drawing.Point(857, 519)
        Me.vPE211.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE211.Name = "vPE211"
        Me.vPE211.Size = New System.Drawing.Size(57, 23)
        Me.vPE211.TabIndex = 3461
        Me.vPE211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE236
        '
        Me.vPE236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE236.Location = New System.Drawing.Point(857, 552)
        Me.vPE236.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE236.Name = "vPE236"
        Me.vPE236.Size = New System.Drawing.Size(57, 23)
        Me.vPE236.TabIndex = 3486
        Me.vPE236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE261
        '
        Me.vPE261.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE261.Location = New System.Drawing.Point(857, 585)
        Me.vPE261.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE261.Name = "vPE261"
        Me.vPE261.ReadOnly = True
        Me.vPE261.Size = New System.Drawing.Size(57, 23)
        Me.vPE261.TabIndex = 3511
        Me.vPE261.TabStop = False
        Me.vPE261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE001
        '
        Me.vPE001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE001.Location = New System.Drawing.Point(167, 255)
        Me.vPE001.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE001.Name = "vPE001"
        Me.vPE001.ReadOnly = True
        Me.vPE001.Size = New System.Drawing.Size(57, 23)
        Me.vPE001.TabIndex = 3251
        Me.vPE001.TabStop = False
        Me.vPE001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE002
        '
        Me.vPE002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE002.Location = New System.Drawing.Point(236, 255)
        Me.vPE002.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE002.Name = "vPE002"
        Me.vPE002.Size = New System.Drawing.Size(57, 23)
        Me.vPE002.TabIndex = 3252
        Me.vPE002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE003
        '
        Me.vPE003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE003.Location = New System.Drawing.Point(305, 255)
        Me.vPE003.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE003.Name = "vPE003"
        Me.vPE003.Size = New System.Drawing.Size(57, 23)
        Me.vPE003.TabIndex = 3253
        Me.vPE003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE004
        '
        Me.vPE004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE004.Location = New System.Drawing.Point(374, 255)
        Me.vPE004.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE004.Name = "vPE004"
        Me.vPE004.Size = New System.Drawing.Size(57, 23)
        Me.vPE004.TabIndex = 3254
        Me.vPE004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE005
        '
        Me.vPE005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE005.Location = New System.Drawing.Point(443, 255)
        Me.vPE005.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE005.Name = "vPE005"
        Me.vPE005.Size = New System.Drawing.Size(57, 23)
        Me.vPE005.TabIndex = 3255
        Me.vPE005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE006
        '
        Me.vPE006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE006.Location = New System.Drawing.Point(512, 255)
        Me.vPE006.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE006.Name = "vPE006"
        Me.vPE006.Size = New System.Drawing.Size(57, 23)
        Me.vPE006.TabIndex = 3256
        Me.vPE006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE007
        '
        Me.vPE007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE007.Location = New System.Drawing.Point(581, 255)
        Me.vPE007.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE007.Name = "vPE007"
        Me.vPE007.Size = New System.Drawing.Size(57, 23)
        Me.vPE007.TabIndex = 3257
        Me.vPE007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE008
        '
        Me.vPE008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE008.Location = New System.Drawing.Point(650, 255)
        Me.vPE008.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE008.Name = "vPE008"
        Me.vPE008.Size = New System.Drawing.Size(57, 23)
        Me.vPE008.TabIndex = 3258
        Me.vPE008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE009
        '
        Me.vPE009.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE009.Location = New System.Drawing.Point(719, 255)
        Me.vPE009.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE009.Name = "vPE009"
        Me.vPE009.Size = New System.Drawing.Size(57, 23)
        Me.vPE009.TabIndex = 3259
        Me.vPE009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE010
        '
        Me.vPE010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE010.Location = New System.Drawing.Point(788, 255)
        Me.vPE010.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE010.Name = "vPE010"
        Me.vPE010.Size = New System.Drawing.Size(57, 23)
        Me.vPE010.TabIndex = 3260
        Me.vPE010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE011
        '
        Me.vPE011.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE011.Location = New System.Drawing.Point(857, 255)
        Me.vPE011.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE011.Name = "vPE011"
        Me.vPE011.Size = New System.Drawing.Size(57, 23)
        Me.vPE011.TabIndex = 3261
        Me.vPE011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE012
        '
        Me.vPE012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE012.Location = New System.Drawing.Point(926, 255)
        Me.vPE012.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE012.Name = "vPE012"
        Me.vPE012.Size = New System.Drawing.Size(57, 23)
        Me.vPE012.TabIndex = 3262
        Me.vPE012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RotatedLabel_Ixnenex37
        '
        Me.RotatedLabel_Ixnenex37.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex37.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex37.Image = Nothing
        Me.RotatedLabel_Ixnenex37.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex37.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex37.Location = New System.Drawing.Point(513, 165)
        Me.RotatedLabel_Ixnenex37.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex37.Name = "RotatedLabel_Ixnenex37"
        Me.RotatedLabel_Ixnenex37.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex37.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex37.TabIndex = 3276
        '
        'RotatedLabel_Ixnenex38
        '
        Me.RotatedLabel_Ixnenex38.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex38.Caption = "ART"
        Me.RotatedLabel_Ixnenex38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex38.Image = Nothing
        Me.RotatedLabel_Ixnenex38.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex38.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex38.Location = New System.Drawing.Point(582, 165)
        Me.RotatedLabel_Ixnenex38.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex38.Name = "RotatedLabel_Ixnenex38"
        Me.RotatedLabel_Ixnenex38.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex38.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex38.TabIndex = 3277
        '
        'RotatedLabel_Ixnenex39
        '
        Me.RotatedLabel_Ixnenex39.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex39.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex39.Image = Nothing
        Me.RotatedLabel_Ixnenex39.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex39.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex39.Location = New System.Drawing.Point(651, 165)
        Me.RotatedLabel_Ixnenex39.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex39.Name = "RotatedLabel_Ixnenex39"
        Me.RotatedLabel_Ixnenex39.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex39.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex39.TabIndex = 3278
        '
        'RotatedLabel_Ixnenex40
        '
        Me.RotatedLabel_Ixnenex40.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex40.Caption = "ART"
        Me.RotatedLabel_Ixnenex40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex40.Image = Nothing
        Me.RotatedLabel_Ixnenex40.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex40.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex40.Location = New System.Drawing.Point(720, 165)
        Me.RotatedLabel_Ixnenex40.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex40.Name = "RotatedLabel_Ixnenex40"
        Me.RotatedLabel_Ixnenex40.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex40.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex40.TabIndex = 3279
        '
        'RotatedLabel_Ixnenex41
        '
        Me.RotatedLabel_Ixnenex41.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex41.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex41.Image = Nothing
        Me.RotatedLabel_Ixnenex41.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex41.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex41.Location = New System.Drawing.Point(789, 165)
        Me.RotatedLabel_Ixnenex41.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex41.Name = "RotatedLabel_Ixnenex41"
        Me.RotatedLabel_Ixnenex41.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex41.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex41.TabIndex = 3280
        '
        'RotatedLabel_Ixnenex42
        '
        Me.RotatedLabel_Ixnenex42.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex42.Caption = "ART"
        Me.RotatedLabel_Ixnenex42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex42.Image = Nothing
        Me.RotatedLabel_Ixnenex42.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Left
        Me.RotatedLabel_Ixnenex42.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex42.Location = New System.Drawing.Point(858, 165)
        Me.RotatedLabel_Ixnenex42.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex42.Name = "RotatedLabel_Ixnenex42"
        Me.RotatedLabel_Ixnenex42.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex42.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex42.TabIndex = 3281
        '
        'RotatedLabel_Ixnenex43
        '
        Me.RotatedLabel_Ixnenex43.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex43.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex43.Image = Nothing
        Me.RotatedLabel_Ixnenex43.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex43.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex43.Location = New System.Drawing.Point(237, 165)
        Me.RotatedLabel_Ixnenex43.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex43.Name = "RotatedLabel_Ixnenex43"
        Me.RotatedLabel_Ixnenex43.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex43.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex43.TabIndex = 3287
        '
        'RotatedLabel_Ixnenex44
        '
        Me.RotatedLabel_Ixnenex44.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex44.Caption = "ART"
        Me.RotatedLabel_Ixnenex44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex44.Image = Nothing
        Me.RotatedLabel_Ixnenex44.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex44.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex44.Location = New System.Drawing.Point(306, 165)
        Me.RotatedLabel_Ixnenex44.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex44.Name = "RotatedLabel_Ixnenex44"
        Me.RotatedLabel_Ixnenex44.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex44.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex44.TabIndex = 3286
        '
        'RotatedLabel_Ixnenex45
        '
        Me.RotatedLabel_Ixnenex45.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex45.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex45.Image = Nothing
        Me.RotatedLabel_Ixnenex45.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex45.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex45.Location = New System.Drawing.Point(375, 165)
        Me.RotatedLabel_Ixnenex45.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex45.Name = "RotatedLabel_Ixnenex45"
        Me.RotatedLabel_Ixnenex45.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex45.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex45.TabIndex = 3285
        '
        'RotatedLabel_Ixnenex46
        '
        Me.RotatedLabel_Ixnenex46.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex46.Caption = "ART"
        Me.RotatedLabel_Ixnenex46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex46.Image = Nothing
        Me.RotatedLabel_Ixnenex46.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex46.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex46.Location = New System.Drawing.Point(444, 165)
        Me.RotatedLabel_Ixnenex46.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex46.Name = "RotatedLabel_Ixnenex46"
        Me.RotatedLabel_Ixnenex46.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex46.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex46.TabIndex = 3284
        '
        'RotatedLabel_Ixnenex47
        '
        Me.RotatedLabel_Ixnenex47.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex47.Caption = "Umri/Jinsi"
        Me.TableLayoutPanel1.SetColumnSpan(Me.RotatedLabel_Ixnenex47, 3)
        Me.RotatedLabel_Ixnenex47.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
