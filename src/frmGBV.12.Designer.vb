Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.PEPService_M30to34.MaxLength = 20
        Me.PEPService_M30to34.Name = "PEPService_M30to34"
        Me.PEPService_M30to34.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M30to34.TabIndex = 56
        Me.PEPService_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M35to39
        '
        Me.PEPService_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M35to39.Location = New System.Drawing.Point(721, 704)
        Me.PEPService_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M35to39.MaxLength = 20
        Me.PEPService_M35to39.Name = "PEPService_M35to39"
        Me.PEPService_M35to39.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M35to39.TabIndex = 57
        Me.PEPService_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M40to44
        '
        Me.PEPService_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M40to44.Location = New System.Drawing.Point(792, 704)
        Me.PEPService_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M40to44.MaxLength = 20
        Me.PEPService_M40to44.Name = "PEPService_M40to44"
        Me.PEPService_M40to44.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M40to44.TabIndex = 58
        Me.PEPService_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M45to49
        '
        Me.PEPService_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M45to49.Location = New System.Drawing.Point(863, 704)
        Me.PEPService_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M45to49.MaxLength = 20
        Me.PEPService_M45to49.Name = "PEPService_M45to49"
        Me.PEPService_M45to49.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M45to49.TabIndex = 59
        Me.PEPService_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_MG50
        '
        Me.PEPService_MG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_MG50.Location = New System.Drawing.Point(934, 704)
        Me.PEPService_MG50.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_MG50.MaxLength = 20
        Me.PEPService_MG50.Name = "PEPService_MG50"
        Me.PEPService_MG50.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_MG50.TabIndex = 60
        Me.PEPService_MG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_MTotal
        '
        Me.PEPService_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PEPService_MTotal.Enabled = False
        Me.PEPService_MTotal.Location = New System.Drawing.Point(1007, 704)
        Me.PEPService_MTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_MTotal.MaxLength = 20
        Me.PEPService_MTotal.Name = "PEPService_MTotal"
        Me.PEPService_MTotal.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_MTotal.TabIndex = 4022
        Me.PEPService_MTotal.TabStop = False
        Me.PEPService_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_FTotal
        '
        Me.PEPService_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PEPService_FTotal.Enabled = False
        Me.PEPService_FTotal.Location = New System.Drawing.Point(1007, 666)
        Me.PEPService_FTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_FTotal.MaxLength = 20
        Me.PEPService_FTotal.Name = "PEPService_FTotal"
        Me.PEPService_FTotal.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_FTotal.TabIndex = 4007
        Me.PEPService_FTotal.TabStop = False
        Me.PEPService_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_MTotal
        '
        Me.PhysicalVio_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PhysicalVio_MTotal.Enabled = False
        Me.PhysicalVio_MTotal.Location = New System.Drawing.Point(1007, 552)
        Me.PhysicalVio_MTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_MTotal.MaxLength = 20
        Me.PhysicalVio_MTotal.Name = "PhysicalVio_MTotal"
        Me.PhysicalVio_MTotal.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_MTotal.TabIndex = 3977
        Me.PhysicalVio_MTotal.TabStop = False
        Me.PhysicalVio_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_FTotal
        '
        Me.PhysicalVio_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PhysicalVio_FTotal.Enabled = False
        Me.PhysicalVio_FTotal.Location = New System.Drawing.Point(1007, 514)
        Me.PhysicalVio_FTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_FTotal.MaxLength = 20
        Me.PhysicalVio_FTotal.Name = "PhysicalVio_FTotal"
        Me.PhysicalVio_FTotal.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_FTotal.TabIndex = 3962
        Me.PhysicalVio_FTotal.TabStop = False
        Me.PhysicalVio_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_FU10
        '
        Me.PEPService_FU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_FU10.Location = New System.Drawing.Point(295, 666)
        Me.PEPService_FU10.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_FU10.MaxLength = 20
        Me.PEPService_FU10.Name = "PEPService_FU10"
        Me.PEPService_FU10.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_FU10.TabIndex = 41
        Me.PEPService_FU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F10to14
        '
        Me.PEPService_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F10to14.Location = New System.Drawing.Point(366, 666)
        Me.PEPService_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F10to14.MaxLength = 20
        Me.PEPService_F10to14.Name = "PEPService_F10to14"
        Me.PEPService_F10to14.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F10to14.TabIndex = 42
        Me.PEPService_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F15to19
        '
        Me.PEPService_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F15to19.Location = New System.Drawing.Point(437, 666)
        Me.PEPService_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F15to19.MaxLength = 20
        Me.PEPService_F15to19.Name = "PEPService_F15to19"
        Me.PEPService_F15to19.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F15to19.TabIndex = 43
        Me.PEPService_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F20to24
        '
        Me.PEPService_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F20to24.Location = New System.Drawing.Point(508, 666)
        Me.PEPService_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F20to24.MaxLength = 20
        Me.PEPService_F20to24.Name = "PEPService_F20to24"
        Me.PEPService_F20to24.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F20to24.TabIndex = 44
        Me.PEPService_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F25to29
        '
        Me.PEPService_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F25to29.Location = New System.Drawing.Point(579, 666)
        Me.PEPService_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F25to29.MaxLength = 20
        Me.PEPService_F25to29.Name = "PEPService_F25to29"
        Me.PEPService_F25to29.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F25to29.TabIndex = 45
        Me.PEPService_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F30to34
        '
        Me.PEPService_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F30to34.Location = New System.Drawing.Point(650, 666)
        Me.PEPService_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F30to34.MaxLength = 20
        Me.PEPService_F30to34.Name = "PEPService_F30to34"
        Me.PEPService_F30to34.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F30to34.TabIndex = 46
        Me.PEPService_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F35to39
        '
        Me.PEPService_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F35to39.Location = New System.Drawing.Point(721, 666)
        Me.PEPService_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F35to39.MaxLength = 20
        Me.PEPService_F35to39.Name = "PEPService_F35to39"
        Me.PEPService_F35to39.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F35to39.TabIndex = 47
        Me.PEPService_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F40to44
        '
        Me.PEPService_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F40to44.Location = New System.Drawing.Point(792, 666)
        Me.PEPService_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F40to44.MaxLength = 20
        Me.PEPService_F40to44.Name = "PEPService_F40to44"
        Me.PEPService_F40to44.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F40to44.TabIndex = 48
        Me.PEPService_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_F45to49
        '
        Me.PEPService_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_F45to49.Location = New System.Drawing.Point(863, 666)
        Me.PEPService_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_F45to49.MaxLength = 20
        Me.PEPService_F45to49.Name = "PEPService_F45to49"
        Me.PEPService_F45to49.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_F45to49.TabIndex = 49
        Me.PEPService_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_FG50
        '
        Me.PEPService_FG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_FG50.Location = New System.Drawing.Point(934, 666)
        Me.PEPService_FG50.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_FG50.MaxLength = 20
        Me.PEPService_FG50.Name = "PEPService_FG50"
        Me.PEPService_FG50.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_FG50.TabIndex = 50
        Me.PEPService_FG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_MU10
        '
        Me.PhysicalVio_MU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_MU10.Location = New System.Drawing.Point(295, 552)
        Me.PhysicalVio_MU10.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_MU10.MaxLength = 20
        Me.PhysicalVio_MU10.Name = "PhysicalVio_MU10"
        Me.PhysicalVio_MU10.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_MU10.TabIndex = 31
        Me.PhysicalVio_MU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M10to14
        '
        Me.PhysicalVio_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M10to14.Location = New System.Drawing.Point(366, 552)
        Me.PhysicalVio_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M10to14.MaxLength = 20
        Me.PhysicalVio_M10to14.Name = "PhysicalVio_M10to14"
        Me.PhysicalVio_M10to14.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M10to14.TabIndex = 32
        Me.PhysicalVio_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M15to19
        '
        Me.PhysicalVio_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M15to19.Location = New System.Drawing.Point(437, 552)
        Me.PhysicalVio_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M15to19.MaxLength = 20
        Me.PhysicalVio_M15to19.Name = "PhysicalVio_M15to19"
        Me.PhysicalVio_M15to19.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M15to19.TabIndex = 33
        Me.PhysicalVio_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M20to24
        '
        Me.PhysicalVio_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M20to24.Location = New System.Drawing.Point(508, 552)
        Me.PhysicalVio_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M20to24.MaxLength = 20
        Me.PhysicalVio_M20to24.Name = "PhysicalVio_M20to24"
        Me.PhysicalVio_M20to24.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M20to24.TabIndex = 34
        Me.PhysicalVio_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M25to29
        '
        Me.PhysicalVio_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M25to29.Location = New System.Drawing.Point(579, 552)
        Me.PhysicalVio_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M25to29.MaxLength = 20
        Me.PhysicalVio_M25to29.Name = "PhysicalVio_M25to29"
        Me.PhysicalVio_M25to29.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M25to29.TabIndex = 35
        Me.PhysicalVio_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M30to34
        '
        Me.PhysicalVio_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M30to34.Location = New System.Drawing.Point(650, 552)
        Me.PhysicalVio_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M30to34.MaxLength = 20
        Me.PhysicalVio_M30to34.Name = "PhysicalVio_M30to34"
        Me.PhysicalVio_M30to34.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M30to34.TabIndex = 36
        Me.PhysicalVio_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M35to39
        '
        Me.PhysicalVio_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M35to39.Location = New System.Drawing.Point(721, 552)
        Me.PhysicalVio_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M35to39.MaxLength = 20
        Me.PhysicalVio_M35to39.Name = "PhysicalVio_M35to39"
        Me.PhysicalVio_M35to39.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M35to39.TabIndex = 37
        Me.PhysicalVio_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M40to44
        '
        Me.PhysicalVio_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M40to44.Location = New System.Drawing.Point(792, 552)
        Me.PhysicalVio_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M40to44.MaxLength = 20
        Me.PhysicalVio_M40to44.Name = "PhysicalVio_M40to44"
        Me.PhysicalVio_M40to44.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M40to44.TabIndex = 38
        Me.PhysicalVio_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_M45to49
        '
        Me.PhysicalVio_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_M45to49.Location = New System.Drawing.Point(863, 552)
        Me.PhysicalVio_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_M45to49.MaxLength = 20
        Me.PhysicalVio_M45to49.Name = "PhysicalVio_M45to49"
        Me.PhysicalVio_M45to49.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_M45to49.TabIndex = 39
        Me.PhysicalVio_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_MG50
        '
        Me.PhysicalVio_MG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_MG50.Location = New System.Drawing.Point(934, 552)
        Me.PhysicalVio_MG50.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_MG50.MaxLength = 20
        Me.PhysicalVio_MG50.Name = "PhysicalVio_MG50"
        Me.PhysicalVio_MG50.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_MG50.TabIndex = 40
        Me.PhysicalVio_MG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_FU10
        '
        Me.PhysicalVio_FU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_FU10.Location = New System.Drawing.Point(295, 514)
        Me.PhysicalVio_FU10.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_FU10.MaxLength = 20
        Me.PhysicalVio_FU10.Name = "PhysicalVio_FU10"
        Me.PhysicalVio_FU10.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_FU10.TabIndex = 21
        Me.PhysicalVio_FU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F10to14
        '
        Me.PhysicalVio_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F10to14.Location = New System.Drawing.Point(366, 514)
        Me.PhysicalVio_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F10to14.MaxLength = 20
        Me.PhysicalVio_F10to14.Name = "PhysicalVio_F10to14"
        Me.PhysicalVio_F10to14.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F10to14.TabIndex = 22
        Me.PhysicalVio_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F15to19
        '
        Me.PhysicalVio_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F15to19.Location = New System.Drawing.Point(437, 514)
        Me.PhysicalVio_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F15to19.MaxLength = 20
        Me.PhysicalVio_F15to19.Name = "PhysicalVio_F15to19"
        Me.PhysicalVio_F15to19.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F15to19.TabIndex = 23
        Me.PhysicalVio_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F20to24
        '
        Me.PhysicalVio_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F20to24.Location = New System.Drawing.Point(508, 514)
        Me.PhysicalVio_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F20to24.MaxLength = 20
        Me.PhysicalVio_F20to24.Name = "PhysicalVio_F20to24"
        Me.PhysicalVio_F20to24.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F20to24.TabIndex = 24
        Me.PhysicalVio_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F25to29
        '
        Me.PhysicalVio_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F25to29.Location = New System.Drawing.Point(579, 514)
        Me.PhysicalVio_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F25to29.MaxLength = 20
        Me.PhysicalVio_F25to29.Name = "PhysicalVio_F25to29"
        Me.PhysicalVio_F25to29.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F25to29.TabIndex = 25
        Me.PhysicalVio_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F30to34
        '
        Me.PhysicalVio_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F30to34.Location = New System.Drawing.Point(650, 514)
        Me.PhysicalVio_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F30to34.MaxLength = 20
        Me.PhysicalVio_F30to34.Name = "PhysicalVio_F30to34"
        Me.PhysicalVio_F30to34.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F30to34.TabIndex = 26
        Me.PhysicalVio_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F35to39
        '
        Me.PhysicalVio_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F35to39.Location = New System.Drawing.Point(721, 514)
        Me.PhysicalVio_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F35to39.MaxLength = 20
        Me.PhysicalVio_F35to39.Name = "PhysicalVio_F35to39"
        Me.PhysicalVio_F35to39.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F35to39.TabIndex = 27
        Me.PhysicalVio_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F40to44
        '
        Me.PhysicalVio_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F40to44.Location = New System.Drawing.Point(792, 514)
        Me.PhysicalVio_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F40to44.MaxLength = 20
        Me.PhysicalVio_F40to44.Name = "PhysicalVio_F40to44"
        Me.PhysicalVio_F40to44.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F40to44.TabIndex = 28
        Me.PhysicalVio_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_F45to49
        '
        Me.PhysicalVio_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_F45to49.Location = New System.Drawing.Point(863, 514)
        Me.PhysicalVio_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_F45to49.MaxLength = 20
        Me.PhysicalVio_F45to49.Name = "PhysicalVio_F45to49"
        Me.PhysicalVio_F45to49.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_F45to49.TabIndex = 29
        Me.PhysicalVio_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalVio_FG50
        '
        Me.PhysicalVio_FG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhysicalVio_FG50.Location = New System.Drawing.Point(934, 514)
        Me.PhysicalVio_FG50.Margin = New System.Windows.Forms.Padding(4)
        Me.PhysicalVio_FG50.MaxLength = 20
        Me.PhysicalVio_FG50.Name = "PhysicalVio_FG50"
        Me.PhysicalVio_FG50.Size = New System.Drawing.Size(62, 27)
        Me.PhysicalVio_FG50.TabIndex = 30
        Me.PhysicalVio_FG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.BlueViolet
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 13)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(1, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(1074, 37)
        Me.Label14.TabIndex = 3889
        Me.Label14.Text = "DSD: GEND_GBV"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(1, 268)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(218, 37)
        Me.Label16.TabIndex = 3890
        Me.Label16.Text = "Required"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(1, 585)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(218, 37)
        Me.Label29.TabIndex = 3894
        Me.Label29.Text = "Required"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(5, 661)
        Me.Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(210, 37)
        Me.Label216.TabIndex = 100883
        Me.Label216.Text = "Female"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label215.Location = New System.Drawing.Point(5, 699)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(210, 37)
        Me.Label215.TabIndex = 100885
        Me.Label215.Text = "Male"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 737)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(210, 37)
        Me.Label27.TabIndex = 3893
        Me.Label27.Text = "Sub-total"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ANC2Total_U10
        '
        Me.ANC2Total_U10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_U10.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_U10.Enabled = False
        Me.ANC2Total_U10.Location = New System.Drawing.Point(224, 438)
        Me.ANC2Total_U10.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_U10.MaxLength = 20
        Me.ANC2Total_U10.Name = "ANC2Total_U10"
        Me.ANC2Total_U10.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_U10.TabIndex = 10672
        Me.ANC2Total_U10.TabStop = False
        Me.ANC2Total_U10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total_10to14
        '
        Me.ANC2Total_10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_10to14.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_10to14.Enabled = False
        Me.ANC2Total_10to14.Location = New System.Drawing.Point(224, 400)
        Me.ANC2Total_10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_10to14.MaxLength = 20
        Me.ANC2Total_10to14.Name = "ANC2Total_10to14"
        Me.ANC2Total_10to14.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_10to14.TabIndex = 10671
        Me.ANC2Total_10to14.TabStop = False
        Me.ANC2Total_10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total_15to19
        '
        Me.ANC2Total_15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_15to19.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_15to19.Enabled = False
        Me.ANC2Total_15to19.Location = New System.Drawing.Point(224, 514)
        Me.ANC2Total_15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_15to19.MaxLength = 20
        Me.ANC2Total_15to19.Name = "ANC2Total_15to19"
        Me.ANC2Total_15to19.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_15to19.TabIndex = 10673
        Me.ANC2Total_15to19.TabStop = False
        Me.ANC2Total_15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total_20to24
        '
        Me.ANC2Total_20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_20to24.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_20to24.Enabled = False
        Me.ANC2Total_20to24.Location = New System.Drawing.Point(224, 552)
        Me.ANC2Total_20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_20to24.MaxLength = 20
        Me.ANC2Total_20to24.Name = "ANC2Total_20to24"
        Me.ANC2Total_20to24.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_20to24.TabIndex = 10674
        Me.ANC2Total_20to24.TabStop = False
        Me.ANC2Total_20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total_25to29
        '
        Me.ANC2Total_25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_25to29.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_25to29.Enabled = False
        Me.ANC2Total_25to29.Location = New System.Drawing.Point(224, 666)
        Me.ANC2Total_25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_25to29.MaxLength = 20
        Me.ANC2Total_25to29.Name = "ANC2Total_25to29"
        Me.ANC2Total_25to29.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_25to29.TabIndex = 10675
        Me.ANC2Total_25to29.TabStop = False
        Me.ANC2Total_25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total_30to34
        '
        Me.ANC2Total_30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total_30to34.BackColor = System.Drawing.SystemColors.Info
        Me.ANC2Total_30to34.Enabled = False
        Me.ANC2Total_30to34.Location = New System.Drawing.Point(224, 704)
        Me.ANC2Total_30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total_30to34.MaxLength = 20
        Me.ANC2Total_30to34.Name = "ANC2Total_30to34"
        Me.ANC2Total_30to34.Size = New System.Drawing.Size(62, 27)
        Me.ANC2Total_30to34.TabIndex = 10676
        Me.ANC2Total_30to34.TabStop = False
        Me.ANC2Total_30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label20, 12)
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(220, 585)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(855, 37)
        Me.Label20.TabIndex = 3886
        Me.Label20.Text = "Disaggregate of Sexual Violence"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PEPService_Total
        '
        Me.PEPService_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_Total.BackColor = System.Drawing.SystemColors.Info
        Me.PEPService_Total.Enabled = False
        Me.PEPService_Total.Location = New System.Drawing.Point(224, 742)
        Me.PEPService_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_Total.MaxLength = 20
        Me.PEPService_Total.Name = "PEPService_Total"
        Me.PEPService_Total.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_Total.TabIndex = 10677
        Me.PEPService_Total.TabStop = False
        Me.PEPService_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Physical_Total
        '
        Me.Physical_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Physical_Total.BackColor = System.Drawing.SystemColors.Info
        Me.Physical_Total.Enabled = False
        Me.Physical_Total.Location = New System.Drawing.Point(224, 228)
        Me.Physical_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.Physical_Total.MaxLength = 20
        Me.Physical_Total.Name = "Physical_Total"
        Me.Physical_Total.Size = New System.Drawing.Size(62, 27)
        Me.Physical_Total.TabIndex = 10678
        Me.Physical_Total.TabStop = False
        Me.Physical_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sexual_Total
        '
        Me.Sexual_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Sexual_Total.BackColor = System.Drawing.SystemColors.Info
        Me.Sexual_Total.Enabled = False
        Me.Sexual_Total.Location = New System.Drawing.Point(224, 184)
        Me.Sexual_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.Sexual_Total.MaxLength = 20
        Me.Sexual_Total.Name = "Sexual_Total"
        Me.Sexual_Total.Size = New System.Drawing.Size(62, 27)
        Me.Sexual_Total.TabIndex = 10679
        Me.Sexual_Total.TabStop = False
        Me.Sexual_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numerator
        '
        Me.Numerator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Numerator.BackColor = System.Drawing.SystemColors.Info
        Me.Numerator.Enabled = False
        Me.Numerator.Location = New System.Drawing.Point(224, 95)
        Me.Numerator.Margin = New System.Windows.Forms.Padding(4)
        Me.Numerator.MaxLength = 20
        Me.Numerator.Name = "Numerator"
        Me.Numerator.Size = New System.Drawing.Size(62, 27)
        Me.Numerator.TabIndex = 10680
        Me.Numerator.TabStop = False
        Me.Numerator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label26, 13)
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 623)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(1066, 37)
        Me.Label26.TabIndex = 3892
        Me.Label26.Text = "Number of people receiving PEP Service "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label19, 12)
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(220, 39)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(855, 50)
        Me.Label19.TabIndex = 3885
        Me.Label19.Text = "Number of people receiving post-GBV care based on the minimum package. Numerator w" &
    "ill auto-calculate from the Violence Service Type Disaggregates"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label18, 12)
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(224, 128)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(847, 50)
        Me.Label18.TabIndex = 3884
        Me.Label18.Text = "Disaggregated by Violence Service Type. Violence Service Types will auto-calculat" &
    "e from their respective age / sex disaggregates."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmGBV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1212, 650)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGBV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGBV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Quarter.ResumeLayout(False)
        Me.Quarter.PerformLayout()
        Me.tableLayoutPanelGBV.ResumeLayout(False)
        Me.tableLayoutPanelGBV.PerformLayout()
        Me.Annual.ResumeLayout(False)
        Me.Annual.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
