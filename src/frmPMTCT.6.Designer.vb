Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(6, 1067)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(79, 37)
        Me.Label321.TabIndex = 61
        Me.Label321.Text = "5e"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(6, 1028)
        Me.Label323.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(79, 37)
        Me.Label323.TabIndex = 59
        Me.Label323.Text = "5d"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(95, 989)
        Me.Label324.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(825, 37)
        Me.Label324.TabIndex = 58
        Me.Label324.Text = "High BP"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(6, 989)
        Me.Label325.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(79, 37)
        Me.Label325.TabIndex = 57
        Me.Label325.Text = "5c"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(95, 950)
        Me.Label326.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(825, 37)
        Me.Label326.TabIndex = 56
        Me.Label326.Text = "Pre-mature Rupture of Membrane (PROM)"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(6, 950)
        Me.Label327.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(79, 37)
        Me.Label327.TabIndex = 55
        Me.Label327.Text = "5b"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(95, 911)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(825, 37)
        Me.Label328.TabIndex = 54
        Me.Label328.Text = "APH"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(6, 911)
        Me.Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(79, 37)
        Me.Label329.TabIndex = 53
        Me.Label329.Text = "5a"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label330, 4)
        Me.Label330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(91, 872)
        Me.Label330.Margin = New System.Windows.Forms.Padding(0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(1178, 37)
        Me.Label330.TabIndex = 52
        Me.Label330.Text = "Matatizo kabla ya kujifungua"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.BackColor = System.Drawing.Color.DarkGray
        Me.Label331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(2, 872)
        Me.Label331.Margin = New System.Windows.Forms.Padding(0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(87, 37)
        Me.Label331.TabIndex = 51
        Me.Label331.Text = "5"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(95, 638)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(825, 37)
        Me.Label338.TabIndex = 44
        Me.Label338.Text = "Caesarian Section (CS)"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(6, 638)
        Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(79, 37)
        Me.Label339.TabIndex = 43
        Me.Label339.Text = "4d"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(95, 599)
        Me.Label340.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(825, 37)
        Me.Label340.TabIndex = 42
        Me.Label340.Text = "Breech delivery (BR)"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(6, 599)
        Me.Label341.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(79, 37)
        Me.Label341.TabIndex = 41
        Me.Label341.Text = "4c"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(95, 560)
        Me.Label342.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(825, 37)
        Me.Label342.TabIndex = 40
        Me.Label342.Text = "Vacuum (VM)"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(6, 560)
        Me.Label343.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(79, 37)
        Me.Label343.TabIndex = 39
        Me.Label343.Text = "4b"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(95, 521)
        Me.Label344.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(825, 37)
        Me.Label344.TabIndex = 38
        Me.Label344.Text = "Kawaida (KW)"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(6, 521)
        Me.Label345.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(79, 37)
        Me.Label345.TabIndex = 37
        Me.Label345.Text = "4a"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label346, 4)
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(91, 482)
        Me.Label346.Margin = New System.Windows.Forms.Padding(0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(1178, 37)
        Me.Label346.TabIndex = 36
        Me.Label346.Text = "Taarifa ya njia za kujifungua"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.BackColor = System.Drawing.Color.DarkGray
        Me.Label347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(2, 482)
        Me.Label347.Margin = New System.Windows.Forms.Padding(0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(87, 37)
        Me.Label347.TabIndex = 35
        Me.Label347.Text = "4"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(95, 365)
        Me.Label348.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(825, 37)
        Me.Label348.TabIndex = 34
        Me.Label348.Text = "Asilimia ya waliojifungulia katika vituo vya kutolea huduma za afya (2a/1) x 100"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(95, 326)
        Me.Label350.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(825, 37)
        Me.Label350.TabIndex = 32
        Me.Label350.Text = "Waliozalishwa na watoa huduma wenye ujuzi"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(6, 326)
        Me.Label351.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(79, 37)
        Me.Label351.TabIndex = 31
        Me.Label351.Text = "2e"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(95, 287)
        Me.Label352.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(825, 37)
        Me.Label352.TabIndex = 30
        Me.Label352.Text = "Jumla waliojifungua (2a+2b+2c+2d)"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(95, 248)
        Me.Label354.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(825, 37)
        Me.Label354.TabIndex = 28
        Me.Label354.Text = "Waliojifungua nyumbani (H) bila msaada wa TBA"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(6, 248)
        Me.Label355.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(79, 37)
        Me.Label355.TabIndex = 27
        Me.Label355.Text = "2d"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(95, 209)
        Me.Label356.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(825, 37)
        Me.Label356.TabIndex = 26
        Me.Label356.Text = "Waliozalishwa na wakunga wa jadi (TBA)"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(6, 209)
        Me.Label357.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(79, 37)
        Me.Label357.TabIndex = 25
        Me.Label357.Text = "2c"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(95, 170)
        Me.Label358.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(825, 37)
        Me.Label358.TabIndex = 21
        Me.Label358.Text = "Waliojifungua kabla ya kufika kituoni (BBA)"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(6, 170)
        Me.Label359.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(79, 37)
        Me.Label359.TabIndex = 20
        Me.Label359.Text = "2b"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(95, 131)
        Me.Label360.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(825, 37)
        Me.Label360.TabIndex = 16
        Me.Label360.Text = "Waliojifungulia katika kituo cha kutolea huduma za afya"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(6, 131)
        Me.Label361.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(79, 37)
        Me.Label361.TabIndex = 15
        Me.Label361.Text = "2a"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label362, 4)
        Me.Label362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(91, 92)
        Me.Label362.Margin = New System.Windows.Forms.Padding(0)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(1178, 37)
        Me.Label362.TabIndex = 11
        Me.Label362.Text = "Taarifa ya Waliojifungua"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.BackColor = System.Drawing.Color.DarkGray
        Me.Label363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(2, 92)
        Me.Label363.Margin = New System.Windows.Forms.Padding(0)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(87, 37)
        Me.Label363.TabIndex = 10
        Me.Label363.Text = "2"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(95, 53)
        Me.Label364.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(825, 37)
        Me.Label364.TabIndex = 6
        Me.Label364.Text = "Waliotarajiwa kujifungua kataika eneo la huduma"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(6, 53)
        Me.Label365.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(79, 37)
        Me.Label365.TabIndex = 5
        Me.Label365.Text = "1"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.BackColor = System.Drawing.Color.DarkGray
        Me.Label366.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(91, 2)
        Me.Label366.Margin = New System.Windows.Forms.Padding(0)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(833, 49)
        Me.Label366.TabIndex = 1
        Me.Label366.Text = "Maelezo"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.BackColor = System.Drawing.Color.DarkGray
        Me.Label367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(2, 2)
        Me.Label367.Margin = New System.Windows.Forms.Padding(0)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(87, 49)
        Me.Label367.TabIndex = 0
        Me.Label367.Text = "Number"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LD1_U20
        '
        Me.LD1_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD1_U20.Location = New System.Drawing.Point(930, 58)
        Me.LD1_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD1_U20.Name = "LD1_U20"
        Me.LD1_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD1_U20.TabIndex = 1301
        Me.LD1_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Location = New System.Drawing.Point(6, 1184)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(79, 37)
        Me.Label116.TabIndex = 475
        Me.Label116.Text = "5h"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(95, 404)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(825, 37)
        Me.Label123.TabIndex = 483
        Me.Label123.Text = "Taarifa Kuhusu uchungu"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label124.Location = New System.Drawing.Point(95, 443)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(825, 37)
        Me.Label124.TabIndex = 484
        Me.Label124.Text = "Waliojifungua baada ya saa 12 toka uchungu kuanza"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(6, 404)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(79, 37)
        Me.Label125.TabIndex = 485
        Me.Label125.Text = "3"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label174.Location = New System.Drawing.Point(6, 443)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(79, 37)
        Me.Label174.TabIndex = 486
        Me.Label174.Text = "3a"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(95, 677)
        Me.Label334.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(177, 18)
        Me.Label334.TabIndex = 48
        Me.Label334.Text = "Jumla  (3a+3b+3c+3d)"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD4Total1_U20
        '
        Me.LD4Total1_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4Total1_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD4Total1_U20.Location = New System.Drawing.Point(930, 682)
        Me.LD4Total1_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4Total1_U20.Name = "LD4Total1_U20"
        Me.LD4Total1_U20.ReadOnly = True
        Me.LD4Total1_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD4Total1_U20.TabIndex = 1340
        Me.LD4Total1_U20.TabStop = False
        Me.LD4Total1_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4Total1_G20
        '
        Me.LD4Total1_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4Total1_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD4Total1_G20.Location = New System.Drawing.Point(1045, 682)
        Me.LD4Total1_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4Total1_G20.Name = "LD4Total1_G20"
        Me.LD4Total1_G20.ReadOnly = True
        Me.LD4Total1_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD4Total1_G20.TabIndex = 1341
        Me.LD4Total1_G20.TabStop = False
        Me.LD4Total1_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label175.Location = New System.Drawing.Point(6, 716)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(79, 37)
        Me.Label175.TabIndex = 487
        Me.Label175.Text = "4e"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label186.Location = New System.Drawing.Point(6, 755)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(79, 37)
        Me.Label186.TabIndex = 488
        Me.Label186.Text = "4f"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label187.Location = New System.Drawing.Point(6, 794)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(79, 37)
        Me.Label187.TabIndex = 489
        Me.Label187.Text = "4g"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label188.Location = New System.Drawing.Point(95, 716)
        Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(825, 37)
        Me.Label188.TabIndex = 490
        Me.Label188.Text = "Idadi ya wanawake waliopata  Oxytocin baada ya kujifungua"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Location = New System.Drawing.Point(95, 755)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(825, 37)
        Me.Label189.TabIndex = 491
        Me.Label189.Text = "Idadi ya wanawake waliopata  Egometrine baada ya kujifungua"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Location = New System.Drawing.Point(95, 794)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(825, 37)
        Me.Label190.TabIndex = 492
        Me.Label190.Text = "Idadi ya wanawake waliopata  Misoprostol baada ya kujifungua"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(95, 1184)
        Me.Label316.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(825, 37)
        Me.Label316.TabIndex = 66
        Me.Label316.Text = "HIV+ stage III au IV"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(95, 1145)
        Me.Label318.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(825, 37)
        Me.Label318.TabIndex = 64
        Me.Label318.Text = "Malaria"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(95, 1106)
        Me.Label320.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(825, 37)
        Me.Label320.TabIndex = 62
        Me.Label320.Text = "Anaemia"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(95, 1067)
        Me.Label322.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(825, 37)
        Me.Label322.TabIndex = 60
        Me.Label322.Text = "Eclampsia"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD5h_U20
        '
        Me.LD5h_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5h_U20.Location = New System.Drawing.Point(930, 1189)
        Me.LD5h_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5h_U20.Name = "LD5h_U20"
        Me.LD5h_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5h_U20.TabIndex = 1373
        Me.LD5h_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5h_G20
        '
        Me.LD5h_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5h_G20.Location = New System.Drawing.Point(1045, 1189)
        Me.LD5h_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5h_G20.Name = "LD5h_G20"
        Me.LD5h_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5h_G20.TabIndex = 1374
        Me.LD5h_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5g_U20
        '
        Me.LD5g_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5g_U20.Location = New System.Drawing.Point(930, 1150)
        Me.LD5g_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5g_U20.Name = "LD5g_U20"
        Me.LD5g_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5g_U20.TabIndex = 1370
        Me.LD5g_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5g_G20
        '
        Me.LD5g_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5g_G20.Location = New System.Drawing.Point(1045, 1150)
        Me.LD5g_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5g_G20.Name = "LD5g_G20"
        Me.LD5g_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5g_G20.TabIndex = 1371
        Me.LD5g_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5f_U20
        '
        Me.LD5f_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5f_U20.Location = New System.Drawing.Point(930, 1111)
        Me.LD5f_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5f_U20.Name = "LD5f_U20"
        Me.LD5f_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5f_U20.TabIndex = 1367
        Me.LD5f_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5f_G20
        '
        Me.LD5f_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5f_G20.Location = New System.Drawing.Point(1045, 1111)
        Me.LD5f_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5f_G20.Name = "LD5f_G20"
        Me.LD5f_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5f_G20.TabIndex = 1368
        Me.LD5f_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5e_U20
        '
        Me.LD5e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5e_U20.Location = New System.Drawing.Point(930, 1072)
        Me.LD5e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5e_U20.Name = "LD5e_U20"
        Me.LD5e_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5e_U20.TabIndex = 1364
        Me.LD5e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5e_G20
        '
        Me.LD5e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5e_G20.Location = New System.Drawing.Point(1045, 1072)
        Me.LD5e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5e_G20.Name = "LD5e_G20"
        Me.LD5e_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5e_G20.TabIndex = 1365
        Me.LD5e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.Location = New System.Drawing.Point(95, 1028)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(825, 37)
        Me.Label118.TabIndex = 493
        Me.Label118.Text = "Pre eclampsia"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(95, 1223)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(825, 37)
        Me.Label312.TabIndex = 70
        Me.Label312.Text = "Jumla wenye matatizo kabla ya kujifungua (5a+5b+5c+5d+5e+5f+5g+5h)"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD5Total_U20
        '
        Me.LD5Total_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD5Total_U20.Location = New System.Drawing.Point(930, 1227)
        Me.LD5Total_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5Total_U20.Name = "LD5Total_U20"
        Me.LD5Total_U20.ReadOnly = True
        Me.LD5Total_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5Total_U20.TabIndex = 1376
        Me.LD5Total_U20.TabStop = False
        Me.LD5Total_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5h_Total
        '
        Me.LD5h_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5h_Total.Location = New System.Drawing.Point(1160, 1189)
        Me.LD5h_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5h_Total.Name = "LD5h_Total"
        Me.LD5h_Total.ReadOnly = True
        Me.LD5h_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5h_Total.TabIndex = 1375
        Me.LD5h_Total.TabStop = False
        Me.LD5h_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5g_Total
        '
        Me.LD5g_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5g_Total.Location = New System.Drawing.Point(1160, 1150)
        Me.LD5g_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5g_Total.Name = "LD5g_Total"
        Me.LD5g_Total.ReadOnly = True
        Me.LD5g_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5g_Total.TabIndex = 1372
        Me.LD5g_Total.TabStop = False
        Me.LD5g_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5f_Total
        '
        Me.LD5f_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5f_Total.Location = New System.Drawing.Point(1160, 1111)
        Me.LD5f_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5f_Total.Name = "LD5f_Total"
        Me.LD5f_Total.ReadOnly = True
        Me.LD5f_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5f_Total.TabIndex = 1369
        Me.LD5f_Total.TabStop = False
        Me.LD5f_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5e_Total
        '
        Me.LD5e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5e_Total.Location = New System.Drawing.Point(1160, 1072)
        Me.LD5e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5e_Total.Name = "LD5e_Total"
        Me.LD5e_Total.ReadOnly = True
        Me.LD5e_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5e_Total.TabIndex = 1366
        Me.LD5e_Total.TabStop = False
        Me.LD5e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5Total_G20
        '
        Me.LD5Total_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD5Total_G20.Location = New System.Drawing.Point(1045, 1227)
        Me.LD5Total_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5Total_G20.Name = "LD5Total_G20"
        Me.LD5Total_G20.ReadOnly = True
        Me.LD5Total_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5Total_G20.TabIndex = 1377
        Me.LD5Total_G20.TabStop = False
        Me.LD5Total_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5Total_Total
        '
        Me.LD5Total_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5Total_Total.Location = New System.Drawing.Point(1160, 1228)
        Me.LD5Total_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5Total_Total.Name = "LD5Total_Total"
        Me.LD5Total_Total.ReadOnly = True
        Me.LD5Total_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5Total_Total.TabIndex = 1378
        Me.LD5Total_Total.TabStop = False
        Me.LD5Total_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5i_U20
        '
        Me.LD5i_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5i_U20.Location = New System.Drawing.Point(930, 1267)
        Me.LD5i_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5i_U20.Name = "LD5i_U20"
        Me.LD5i_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5i_U20.TabIndex = 1379
        Me.LD5i_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5i_G20
        '
        Me.LD5i_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5i_G20.Location = New System.Drawing.Point(1045, 1267)
        Me.LD5i_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5i_G20.Name = "LD5i_G20"
        Me.LD5i_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5i_G20.TabIndex = 1380
        Me.LD5i_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5i_Total
        '
        Me.LD5i_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5i_Total.Location = New System.Drawing.Point(1160, 1267)
        Me.LD5i_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5i_Total.Name = "LD5i_Total"
        Me.LD5i_Total.ReadOnly = True
        Me.LD5i_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5i_Total.TabIndex = 1381
        Me.LD5i_Total.TabStop = False
        Me.LD5i_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(95, 1262)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(825, 37)
        Me.Label310.TabIndex = 72
        Me.Label310.Text = "Waliokeketwa (FGM)"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(6, 1262)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(79, 37)
        Me.Label311.TabIndex = 71
        Me.Label311.Text = "5i"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.DarkGray
        Me.Label309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(2, 1301)
        Me.Label309.Margin = New System.Windows.Forms.Padding(0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(87, 37)
        Me.Label309.TabIndex = 73
        Me.Label309.Text = "6"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label308, 4)
        Me.Label308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(91, 1301)
        Me.Label308.Margin = New System.Windows.Forms.Padding(0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(1178, 37)
        Me.Label308.TabIndex = 74
        Me.Label308.Text = "Matatizo wakati na baada ya kujifungua"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label307.Location = New System.Drawing.Point(6, 1340)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(79, 37)
        Me.Label307.TabIndex = 75
        Me.Label307.Text = "6a"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label306.Location = New System.Drawing.Point(95, 1340)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(825, 37)
        Me.Label306.TabIndex = 76
        Me.Label306.Text = "PPH"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LD6a_U20
        '
        Me.LD6a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6a_U20.Location = New System.Drawing.Point(930, 1345)
        Me.LD6a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6a_U20.Name = "LD6a_U20"
        Me.LD6a_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD6a_U20.TabIndex = 1382
        Me.LD6a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD6a_G20
        '
        Me.LD6a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6a_G20.Location = New System.Drawing.Point(1045, 1345)
        Me.LD6a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6a_G20.Name = "LD6a_G20"
        Me.LD6a_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD6a_G20.TabIndex = 1383
        Me.LD6a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label305.Location = New System.Drawing.Point(6, 1379)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(79, 37)
        Me.Label305.TabIndex = 77
        Me.Label305.Text = "6b"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label303.Location = New System.Drawing.Point(6, 1418)
        Me.Label303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(79, 37)
        Me.Label303.TabIndex = 79
        Me.Label303.Text = "6c"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label301.Location = New System.Drawing.Point(6, 1457)
        Me.Label301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(79, 37)
        Me.Label301.TabIndex = 81
        Me.Label301.Text = "6d"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label299.Location = New System.Drawing.Point(6, 1496)
        Me.Label299.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(79, 37)
        Me.Label299.TabIndex = 83
        Me.Label299.Text = "6e"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label304.Location = New System.Drawing.Point(95, 1418)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(825, 37)
        Me.Label304.TabIndex = 78
        Me.Label304.Text = "Eclampsia"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label302.Location = New System.Drawing.Point(95, 1457)
        Me.Label302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(825, 37)
        Me.Label302.TabIndex = 80
        Me.Label302.Text = "Obstructed Labour"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label300.Location = New System.Drawing.Point(95, 1496)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(825, 37)
        Me.Label300.TabIndex = 82
        Me.Label300.Text = "Retained Placenta"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label298.Location = New System.Drawing.Point(95, 1535)
        Me.Label298.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(825, 37)
        Me.Label298.TabIndex = 84
        Me.Label298.Text = "Third degree tear"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label297.Location = New System.Drawing.Point(6, 1535)
        Me.Label297.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(79, 37)
        Me.Label297.TabIndex = 85
        Me.Label297.Text = "6f"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label296.Location = New System.Drawing.Point(95, 1574)
        Me.Label296.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(825, 37)
        Me.Label296.TabIndex = 86
        Me.Label296.Text = "Ruptured Uterus"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label295.Location = New System.Drawing.Point(6, 1574)
        Me.Label295.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(79, 37)
        Me.Label295.TabIndex = 87
        Me.Label295.Text = "6g"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LD6a_Total
        '
        Me.LD6a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6a_Total.Location = New System.Drawing.Point(1160, 1345)
        Me.LD6a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6a_Total.Name = "LD6a_Total"
        Me.LD6a_Total.ReadOnly = True
        Me.LD6a_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD6a_Total.TabIndex = 1384
        Me.LD6a_Total.TabStop = False
        Me.LD6a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label294.Location = New System.Drawing.Point(95, 1613)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(825, 37)
        Me.Label294.TabIndex = 88
        Me.Label294.Text = "Uambukizo/ Sepsis"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label290.Location = New System.Drawing.Point(95, 1652)
        Me.Label290.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(825, 37)
        Me.Label290.TabIndex = 92
        Me.Label290.Text = "Jumla ya matatizo baada ya kujifungua (6a+6b+6c+6d+6e+6f+6g+6h)"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label291.Location = New System.Drawing.Point(6, 1613)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(79, 37)
        Me.Label291.TabIndex = 91
        Me.Label291.Text = "6h"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LD6Total_U20
        '
        Me.LD6Total_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6Total_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD6Total_U20.Location = New System.Drawing.Point(930, 1657)
        Me.LD6Total_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6Total_U20.Name = "LD6Total_U20"
        Me.LD6Total_U20.ReadOnly = True
        Me.LD6Total_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD6Total_U20.TabIndex = 1406
        Me.LD6Total_U20.TabStop = False
        Me.LD6Total_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD6Total_G20
        '
        Me.LD6Total_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6Total_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD6Total_G20.Location = New System.Drawing.Point(1045, 1657)
        Me.LD6Total_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6Total_G20.Name = "LD6Total_G20"
        Me.LD6Total_G20.ReadOnly = True
        Me.LD6Total_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD6Total_G20.TabIndex = 1407
        Me.LD6Total_G20.TabStop = False
        Me.LD6Total_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD6Total_Total
        '
        Me.LD6Total_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD6Total_Total.Location = New System.Drawing.Point(1160, 1657)
        Me.LD6Total_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD6Total_Total.Name = "LD6Total_Total"
        Me.LD6Total_Total.ReadOnly = True
        Me.LD6Total_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD6Total_Total.TabIndex = 1408
        Me.LD6Total_Total.TabStop = False
        Me.LD6Total_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
