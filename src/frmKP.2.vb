Partial Public Class frmKP
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'KVP_InitiatedART_FSW_F45to49
        '
        Me.KVP_InitiatedART_FSW_F45to49.Location = New System.Drawing.Point(2013, 4147)
        Me.KVP_InitiatedART_FSW_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F45to49.Name = "KVP_InitiatedART_FSW_F45to49"
        Me.KVP_InitiatedART_FSW_F45to49.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F45to49.TabIndex = 20931
        Me.KVP_InitiatedART_FSW_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F40to44
        '
        Me.KVP_InitiatedART_FSW_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F40to44.Location = New System.Drawing.Point(1830, 4147)
        Me.KVP_InitiatedART_FSW_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F40to44.Name = "KVP_InitiatedART_FSW_F40to44"
        Me.KVP_InitiatedART_FSW_F40to44.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F40to44.TabIndex = 20930
        Me.KVP_InitiatedART_FSW_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F35to39
        '
        Me.KVP_InitiatedART_FSW_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F35to39.Location = New System.Drawing.Point(1647, 4147)
        Me.KVP_InitiatedART_FSW_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F35to39.Name = "KVP_InitiatedART_FSW_F35to39"
        Me.KVP_InitiatedART_FSW_F35to39.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F35to39.TabIndex = 20929
        Me.KVP_InitiatedART_FSW_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F30to34
        '
        Me.KVP_InitiatedART_FSW_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F30to34.Location = New System.Drawing.Point(1464, 4147)
        Me.KVP_InitiatedART_FSW_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F30to34.Name = "KVP_InitiatedART_FSW_F30to34"
        Me.KVP_InitiatedART_FSW_F30to34.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F30to34.TabIndex = 20928
        Me.KVP_InitiatedART_FSW_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F25to29
        '
        Me.KVP_InitiatedART_FSW_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F25to29.Location = New System.Drawing.Point(1281, 4147)
        Me.KVP_InitiatedART_FSW_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F25to29.Name = "KVP_InitiatedART_FSW_F25to29"
        Me.KVP_InitiatedART_FSW_F25to29.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F25to29.TabIndex = 20927
        Me.KVP_InitiatedART_FSW_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F20to24
        '
        Me.KVP_InitiatedART_FSW_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F20to24.Location = New System.Drawing.Point(1098, 4147)
        Me.KVP_InitiatedART_FSW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F20to24.Name = "KVP_InitiatedART_FSW_F20to24"
        Me.KVP_InitiatedART_FSW_F20to24.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_InitiatedART_FSW_F20to24.TabIndex = 20926
        Me.KVP_InitiatedART_FSW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_FTotal
        '
        Me.KVP_TestPositive_PP_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_PP_FTotal.Location = New System.Drawing.Point(2379, 3904)
        Me.KVP_TestPositive_PP_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_FTotal.Name = "KVP_TestPositive_PP_FTotal"
        Me.KVP_TestPositive_PP_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_PP_FTotal.TabIndex = 4081
        Me.KVP_TestPositive_PP_FTotal.TabStop = False
        Me.KVP_TestPositive_PP_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F50Plus
        '
        Me.KVP_TestPositive_PP_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F50Plus.Location = New System.Drawing.Point(2196, 3904)
        Me.KVP_TestPositive_PP_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F50Plus.Name = "KVP_TestPositive_PP_F50Plus"
        Me.KVP_TestPositive_PP_F50Plus.ReadOnly = True
        Me.KVP_TestPositive_PP_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F50Plus.TabIndex = 20924
        Me.KVP_TestPositive_PP_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F45to49
        '
        Me.KVP_TestPositive_PP_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F45to49.Location = New System.Drawing.Point(2013, 3904)
        Me.KVP_TestPositive_PP_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F45to49.Name = "KVP_TestPositive_PP_F45to49"
        Me.KVP_TestPositive_PP_F45to49.ReadOnly = True
        Me.KVP_TestPositive_PP_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F45to49.TabIndex = 20923
        Me.KVP_TestPositive_PP_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F40to44
        '
        Me.KVP_TestPositive_PP_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F40to44.Location = New System.Drawing.Point(1830, 3904)
        Me.KVP_TestPositive_PP_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F40to44.Name = "KVP_TestPositive_PP_F40to44"
        Me.KVP_TestPositive_PP_F40to44.ReadOnly = True
        Me.KVP_TestPositive_PP_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F40to44.TabIndex = 20922
        Me.KVP_TestPositive_PP_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F35to39
        '
        Me.KVP_TestPositive_PP_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F35to39.Location = New System.Drawing.Point(1647, 3904)
        Me.KVP_TestPositive_PP_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F35to39.Name = "KVP_TestPositive_PP_F35to39"
        Me.KVP_TestPositive_PP_F35to39.ReadOnly = True
        Me.KVP_TestPositive_PP_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F35to39.TabIndex = 20921
        Me.KVP_TestPositive_PP_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F30to34
        '
        Me.KVP_TestPositive_PP_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F30to34.Location = New System.Drawing.Point(1464, 3904)
        Me.KVP_TestPositive_PP_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F30to34.Name = "KVP_TestPositive_PP_F30to34"
        Me.KVP_TestPositive_PP_F30to34.ReadOnly = True
        Me.KVP_TestPositive_PP_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F30to34.TabIndex = 20920
        Me.KVP_TestPositive_PP_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F25to29
        '
        Me.KVP_TestPositive_PP_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F25to29.Location = New System.Drawing.Point(1281, 3904)
        Me.KVP_TestPositive_PP_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F25to29.Name = "KVP_TestPositive_PP_F25to29"
        Me.KVP_TestPositive_PP_F25to29.ReadOnly = True
        Me.KVP_TestPositive_PP_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F25to29.TabIndex = 20919
        Me.KVP_TestPositive_PP_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F20to24
        '
        Me.KVP_TestPositive_PP_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F20to24.Location = New System.Drawing.Point(1098, 3904)
        Me.KVP_TestPositive_PP_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F20to24.Name = "KVP_TestPositive_PP_F20to24"
        Me.KVP_TestPositive_PP_F20to24.ReadOnly = True
        Me.KVP_TestPositive_PP_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_F20to24.TabIndex = 20918
        Me.KVP_TestPositive_PP_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_FTotal
        '
        Me.KVP_TestPositive_PWID_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_PWID_FTotal.Location = New System.Drawing.Point(2379, 3742)
        Me.KVP_TestPositive_PWID_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_FTotal.Name = "KVP_TestPositive_PWID_FTotal"
        Me.KVP_TestPositive_PWID_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_PWID_FTotal.TabIndex = 4065
        Me.KVP_TestPositive_PWID_FTotal.TabStop = False
        Me.KVP_TestPositive_PWID_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F50Plus
        '
        Me.KVP_TestPositive_PWID_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F50Plus.Location = New System.Drawing.Point(2196, 3742)
        Me.KVP_TestPositive_PWID_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F50Plus.Name = "KVP_TestPositive_PWID_F50Plus"
        Me.KVP_TestPositive_PWID_F50Plus.ReadOnly = True
        Me.KVP_TestPositive_PWID_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F50Plus.TabIndex = 20916
        Me.KVP_TestPositive_PWID_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F45to49
        '
        Me.KVP_TestPositive_PWID_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F45to49.Location = New System.Drawing.Point(2013, 3742)
        Me.KVP_TestPositive_PWID_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F45to49.Name = "KVP_TestPositive_PWID_F45to49"
        Me.KVP_TestPositive_PWID_F45to49.ReadOnly = True
        Me.KVP_TestPositive_PWID_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F45to49.TabIndex = 20915
        Me.KVP_TestPositive_PWID_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F40to44
        '
        Me.KVP_TestPositive_PWID_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F40to44.Location = New System.Drawing.Point(1830, 3742)
        Me.KVP_TestPositive_PWID_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F40to44.Name = "KVP_TestPositive_PWID_F40to44"
        Me.KVP_TestPositive_PWID_F40to44.ReadOnly = True
        Me.KVP_TestPositive_PWID_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F40to44.TabIndex = 20914
        Me.KVP_TestPositive_PWID_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F35to39
        '
        Me.KVP_TestPositive_PWID_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F35to39.Location = New System.Drawing.Point(1647, 3742)
        Me.KVP_TestPositive_PWID_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F35to39.Name = "KVP_TestPositive_PWID_F35to39"
        Me.KVP_TestPositive_PWID_F35to39.ReadOnly = True
        Me.KVP_TestPositive_PWID_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F35to39.TabIndex = 20913
        Me.KVP_TestPositive_PWID_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F30to34
        '
        Me.KVP_TestPositive_PWID_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F30to34.Location = New System.Drawing.Point(1464, 3742)
        Me.KVP_TestPositive_PWID_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F30to34.Name = "KVP_TestPositive_PWID_F30to34"
        Me.KVP_TestPositive_PWID_F30to34.ReadOnly = True
        Me.KVP_TestPositive_PWID_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F30to34.TabIndex = 20912
        Me.KVP_TestPositive_PWID_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F25to29
        '
        Me.KVP_TestPositive_PWID_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F25to29.Location = New System.Drawing.Point(1281, 3742)
        Me.KVP_TestPositive_PWID_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F25to29.Name = "KVP_TestPositive_PWID_F25to29"
        Me.KVP_TestPositive_PWID_F25to29.ReadOnly = True
        Me.KVP_TestPositive_PWID_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F25to29.TabIndex = 20911
        Me.KVP_TestPositive_PWID_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F20to24
        '
        Me.KVP_TestPositive_PWID_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F20to24.Location = New System.Drawing.Point(1098, 3742)
        Me.KVP_TestPositive_PWID_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F20to24.Name = "KVP_TestPositive_PWID_F20to24"
        Me.KVP_TestPositive_PWID_F20to24.ReadOnly = True
        Me.KVP_TestPositive_PWID_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_F20to24.TabIndex = 20910
        Me.KVP_TestPositive_PWID_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_MTotal
        '
        Me.KVP_TestPositive_PWID_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_PWID_MTotal.Location = New System.Drawing.Point(2379, 3661)
        Me.KVP_TestPositive_PWID_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_MTotal.Name = "KVP_TestPositive_PWID_MTotal"
        Me.KVP_TestPositive_PWID_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_PWID_MTotal.TabIndex = 4057
        Me.KVP_TestPositive_PWID_MTotal.TabStop = False
        Me.KVP_TestPositive_PWID_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M50Plus
        '
        Me.KVP_TestPositive_PWID_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M50Plus.Location = New System.Drawing.Point(2196, 3661)
        Me.KVP_TestPositive_PWID_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M50Plus.Name = "KVP_TestPositive_PWID_M50Plus"
        Me.KVP_TestPositive_PWID_M50Plus.ReadOnly = True
        Me.KVP_TestPositive_PWID_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M50Plus.TabIndex = 20908
        Me.KVP_TestPositive_PWID_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M45to49
        '
        Me.KVP_TestPositive_PWID_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M45to49.Location = New System.Drawing.Point(2013, 3661)
        Me.KVP_TestPositive_PWID_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M45to49.Name = "KVP_TestPositive_PWID_M45to49"
        Me.KVP_TestPositive_PWID_M45to49.ReadOnly = True
        Me.KVP_TestPositive_PWID_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M45to49.TabIndex = 20907
        Me.KVP_TestPositive_PWID_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M40to44
        '
        Me.KVP_TestPositive_PWID_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M40to44.Location = New System.Drawing.Point(1830, 3661)
        Me.KVP_TestPositive_PWID_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M40to44.Name = "KVP_TestPositive_PWID_M40to44"
        Me.KVP_TestPositive_PWID_M40to44.ReadOnly = True
        Me.KVP_TestPositive_PWID_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M40to44.TabIndex = 20906
        Me.KVP_TestPositive_PWID_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M35to39
        '
        Me.KVP_TestPositive_PWID_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M35to39.Location = New System.Drawing.Point(1647, 3661)
        Me.KVP_TestPositive_PWID_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M35to39.Name = "KVP_TestPositive_PWID_M35to39"
        Me.KVP_TestPositive_PWID_M35to39.ReadOnly = True
        Me.KVP_TestPositive_PWID_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M35to39.TabIndex = 20905
        Me.KVP_TestPositive_PWID_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M30to34
        '
        Me.KVP_TestPositive_PWID_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M30to34.Location = New System.Drawing.Point(1464, 3661)
        Me.KVP_TestPositive_PWID_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M30to34.Name = "KVP_TestPositive_PWID_M30to34"
        Me.KVP_TestPositive_PWID_M30to34.ReadOnly = True
        Me.KVP_TestPositive_PWID_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M30to34.TabIndex = 20904
        Me.KVP_TestPositive_PWID_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M25to29
        '
        Me.KVP_TestPositive_PWID_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M25to29.Location = New System.Drawing.Point(1281, 3661)
        Me.KVP_TestPositive_PWID_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M25to29.Name = "KVP_TestPositive_PWID_M25to29"
        Me.KVP_TestPositive_PWID_M25to29.ReadOnly = True
        Me.KVP_TestPositive_PWID_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M25to29.TabIndex = 20903
        Me.KVP_TestPositive_PWID_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M20to24
        '
        Me.KVP_TestPositive_PWID_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M20to24.Location = New System.Drawing.Point(1098, 3661)
        Me.KVP_TestPositive_PWID_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M20to24.Name = "KVP_TestPositive_PWID_M20to24"
        Me.KVP_TestPositive_PWID_M20to24.ReadOnly = True
        Me.KVP_TestPositive_PWID_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PWID_M20to24.TabIndex = 20902
        Me.KVP_TestPositive_PWID_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_M15to19
        '
        Me.KVP_TestPositive_PWID_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_M15to19.Location = New System.Drawing.Point(920, 3661)
        Me.KVP_TestPositive_PWID_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_M15to19.Name = "KVP_TestPositive_PWID_M15to19"
        Me.KVP_TestPositive_PWID_M15to19.ReadOnly = True
        Me.KVP_TestPositive_PWID_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_PWID_M15to19.TabIndex = 20901
        Me.KVP_TestPositive_PWID_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_MTotal
        '
        Me.KVP_TestPositive_MSM_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_MSM_MTotal.Location = New System.Drawing.Point(2379, 3580)
        Me.KVP_TestPositive_MSM_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_MTotal.Name = "KVP_TestPositive_MSM_MTotal"
        Me.KVP_TestPositive_MSM_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_MSM_MTotal.TabIndex = 4048
        Me.KVP_TestPositive_MSM_MTotal.TabStop = False
        Me.KVP_TestPositive_MSM_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M50Plus
        '
        Me.KVP_TestPositive_MSM_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M50Plus.Location = New System.Drawing.Point(2196, 3580)
        Me.KVP_TestPositive_MSM_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M50Plus.Name = "KVP_TestPositive_MSM_M50Plus"
        Me.KVP_TestPositive_MSM_M50Plus.ReadOnly = True
        Me.KVP_TestPositive_MSM_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M50Plus.TabIndex = 20900
        Me.KVP_TestPositive_MSM_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M45to49
        '
        Me.KVP_TestPositive_MSM_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M45to49.Location = New System.Drawing.Point(2013, 3580)
        Me.KVP_TestPositive_MSM_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M45to49.Name = "KVP_TestPositive_MSM_M45to49"
        Me.KVP_TestPositive_MSM_M45to49.ReadOnly = True
        Me.KVP_TestPositive_MSM_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M45to49.TabIndex = 20899
        Me.KVP_TestPositive_MSM_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M40to44
        '
        Me.KVP_TestPositive_MSM_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M40to44.Location = New System.Drawing.Point(1830, 3580)
        Me.KVP_TestPositive_MSM_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M40to44.Name = "KVP_TestPositive_MSM_M40to44"
        Me.KVP_TestPositive_MSM_M40to44.ReadOnly = True
        Me.KVP_TestPositive_MSM_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M40to44.TabIndex = 20898
        Me.KVP_TestPositive_MSM_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M35to39
        '
        Me.KVP_TestPositive_MSM_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M35to39.Location = New System.Drawing.Point(1647, 3580)
        Me.KVP_TestPositive_MSM_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M35to39.Name = "KVP_TestPositive_MSM_M35to39"
        Me.KVP_TestPositive_MSM_M35to39.ReadOnly = True
        Me.KVP_TestPositive_MSM_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M35to39.TabIndex = 20897
        Me.KVP_TestPositive_MSM_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M30to34
        '
        Me.KVP_TestPositive_MSM_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M30to34.Location = New System.Drawing.Point(1464, 3580)
        Me.KVP_TestPositive_MSM_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M30to34.Name = "KVP_TestPositive_MSM_M30to34"
        Me.KVP_TestPositive_MSM_M30to34.ReadOnly = True
        Me.KVP_TestPositive_MSM_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M30to34.TabIndex = 20896
        Me.KVP_TestPositive_MSM_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M25to29
        '
        Me.KVP_TestPositive_MSM_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M25to29.Location = New System.Drawing.Point(1281, 3580)
        Me.KVP_TestPositive_MSM_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M25to29.Name = "KVP_TestPositive_MSM_M25to29"
        Me.KVP_TestPositive_MSM_M25to29.ReadOnly = True
        Me.KVP_TestPositive_MSM_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M25to29.TabIndex = 20895
        Me.KVP_TestPositive_MSM_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M20to24
        '
        Me.KVP_TestPositive_MSM_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M20to24.Location = New System.Drawing.Point(1098, 3580)
        Me.KVP_TestPositive_MSM_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M20to24.Name = "KVP_TestPositive_MSM_M20to24"
        Me.KVP_TestPositive_MSM_M20to24.ReadOnly = True
        Me.KVP_TestPositive_MSM_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_MSM_M20to24.TabIndex = 20894
        Me.KVP_TestPositive_MSM_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_FTotal
        '
        Me.KVP_TestPositive_FSW_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KVP_TestPositive_FSW_FTotal.Location = New System.Drawing.Point(2379, 3499)
        Me.KVP_TestPositive_FSW_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_FTotal.Name = "KVP_TestPositive_FSW_FTotal"
        Me.KVP_TestPositive_FSW_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.KVP_TestPositive_FSW_FTotal.TabIndex = 4040
        Me.KVP_TestPositive_FSW_FTotal.TabStop = False
        Me.KVP_TestPositive_FSW_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F50Plus
        '
        Me.KVP_TestPositive_FSW_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F50Plus.Location = New System.Drawing.Point(2196, 3499)
        Me.KVP_TestPositive_FSW_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F50Plus.Name = "KVP_TestPositive_FSW_F50Plus"
        Me.KVP_TestPositive_FSW_F50Plus.ReadOnly = True
        Me.KVP_TestPositive_FSW_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F50Plus.TabIndex = 20892
        Me.KVP_TestPositive_FSW_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F45to49
        '
        Me.KVP_TestPositive_FSW_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F45to49.Location = New System.Drawing.Point(2013, 3499)
        Me.KVP_TestPositive_FSW_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F45to49.Name = "KVP_TestPositive_FSW_F45to49"
        Me.KVP_TestPositive_FSW_F45to49.ReadOnly = True
        Me.KVP_TestPositive_FSW_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F45to49.TabIndex = 20891
        Me.KVP_TestPositive_FSW_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F40to44
        '
        Me.KVP_TestPositive_FSW_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F40to44.Location = New System.Drawing.Point(1830, 3499)
        Me.KVP_TestPositive_FSW_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F40to44.Name = "KVP_TestPositive_FSW_F40to44"
        Me.KVP_TestPositive_FSW_F40to44.ReadOnly = True
        Me.KVP_TestPositive_FSW_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F40to44.TabIndex = 20890
        Me.KVP_TestPositive_FSW_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F35to39
        '
        Me.KVP_TestPositive_FSW_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F35to39.Location = New System.Drawing.Point(1647, 3499)
        Me.KVP_TestPositive_FSW_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F35to39.Name = "KVP_TestPositive_FSW_F35to39"
        Me.KVP_TestPositive_FSW_F35to39.ReadOnly = True
        Me.KVP_TestPositive_FSW_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F35to39.TabIndex = 20889
        Me.KVP_TestPositive_FSW_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F30to34
        '
        Me.KVP_TestPositive_FSW_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F30to34.Location = New System.Drawing.Point(1464, 3499)
        Me.KVP_TestPositive_FSW_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F30to34.Name = "KVP_TestPositive_FSW_F30to34"
        Me.KVP_TestPositive_FSW_F30to34.ReadOnly = True
        Me.KVP_TestPositive_FSW_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F30to34.TabIndex = 20888
        Me.KVP_TestPositive_FSW_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F25to29
        '
        Me.KVP_TestPositive_FSW_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F25to29.Location = New System.Drawing.Point(1281, 3499)
        Me.KVP_TestPositive_FSW_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F25to29.Name = "KVP_TestPositive_FSW_F25to29"
        Me.KVP_TestPositive_FSW_F25to29.ReadOnly = True
        Me.KVP_TestPositive_FSW_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F25to29.TabIndex = 20887
        Me.KVP_TestPositive_FSW_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F20to24
        '
        Me.KVP_TestPositive_FSW_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F20to24.Location = New System.Drawing.Point(1098, 3499)
        Me.KVP_TestPositive_FSW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F20to24.Name = "KVP_TestPositive_FSW_F20to24"
        Me.KVP_TestPositive_FSW_F20to24.ReadOnly = True
        Me.KVP_TestPositive_FSW_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_FSW_F20to24.TabIndex = 20886
        Me.KVP_TestPositive_FSW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_FTotal
        '
        Me.PP_PREV_OtherPP_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_OtherPP_FTotal.Location = New System.Drawing.Point(2379, 3175)
        Me.PP_PREV_OtherPP_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_FTotal.Name = "PP_PREV_OtherPP_FTotal"
        Me.PP_PREV_OtherPP_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_OtherPP_FTotal.TabIndex = 4032
        Me.PP_PREV_OtherPP_FTotal.TabStop = False
        Me.PP_PREV_OtherPP_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F50Plus
        '
        Me.PP_PREV_OtherPP_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F50Plus.Location = New System.Drawing.Point(2196, 3175)
        Me.PP_PREV_OtherPP_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F50Plus.Name = "PP_PREV_OtherPP_F50Plus"
        Me.PP_PREV_OtherPP_F50Plus.ReadOnly = True
        Me.PP_PREV_OtherPP_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F50Plus.TabIndex = 20884
        Me.PP_PREV_OtherPP_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F45to49
        '
        Me.PP_PREV_OtherPP_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F45to49.Location = New System.Drawing.Point(2013, 3175)
        Me.PP_PREV_OtherPP_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F45to49.Name = "PP_PREV_OtherPP_F45to49"
        Me.PP_PREV_OtherPP_F45to49.ReadOnly = True
        Me.PP_PREV_OtherPP_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F45to49.TabIndex = 20883
        Me.PP_PREV_OtherPP_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F40to44
        '
        Me.PP_PREV_OtherPP_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F40to44.Location = New System.Drawing.Point(1830, 3175)
        Me.PP_PREV_OtherPP_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F40to44.Name = "PP_PREV_OtherPP_F40to44"
        Me.PP_PREV_OtherPP_F40to44.ReadOnly = True
        Me.PP_PREV_OtherPP_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F40to44.TabIndex = 20882
        Me.PP_PREV_OtherPP_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F35to39
        '
        Me.PP_PREV_OtherPP_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F35to39.Location = New System.Drawing.Point(1647, 3175)
        Me.PP_PREV_OtherPP_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F35to39.Name = "PP_PREV_OtherPP_F35to39"
        Me.PP_PREV_OtherPP_F35to39.ReadOnly = True
        Me.PP_PREV_OtherPP_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F35to39.TabIndex = 20881
        Me.PP_PREV_OtherPP_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F30to34
        '
        Me.PP_PREV_OtherPP_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F30to34.Location = New System.Drawing.Point(1464, 3175)
        Me.PP_PREV_OtherPP_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F30to34.Name = "PP_PREV_OtherPP_F30to34"
        Me.PP_PREV_OtherPP_F30to34.ReadOnly = True
        Me.PP_PREV_OtherPP_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F30to34.TabIndex = 20880
        Me.PP_PREV_OtherPP_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F25to29
        '
        Me.PP_PREV_OtherPP_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F25to29.Location = New System.Drawing.Point(1281, 3175)
        Me.PP_PREV_OtherPP_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F25to29.Name = "PP_PREV_OtherPP_F25to29"
        Me.PP_PREV_OtherPP_F25to29.ReadOnly = True
        Me.PP_PREV_OtherPP_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F25to29.TabIndex = 20879
        Me.PP_PREV_OtherPP_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F20to24
        '
        Me.PP_PREV_OtherPP_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F20to24.Location = New System.Drawing.Point(1098, 3175)
        Me.PP_PREV_OtherPP_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F20to24.Name = "PP_PREV_OtherPP_F20to24"
        Me.PP_PREV_OtherPP_F20to24.ReadOnly = True
        Me.PP_PREV_OtherPP_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_F20to24.TabIndex = 20878
        Me.PP_PREV_OtherPP_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_FTotal
        '
        Me.PP_PREV_NonInjectDrugUsers_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_NonInjectDrugUsers_FTotal.Location = New System.Drawing.Point(2379, 3013)
        Me.PP_PREV_NonInjectDrugUsers_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_FTotal.Name = "PP_PREV_NonInjectDrugUsers_FTotal"
        Me.PP_PREV_NonInjectDrugUsers_FTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_NonInjectDrugUsers_FTotal.TabIndex = 4024
        Me.PP_PREV_NonInjectDrugUsers_FTotal.TabStop = False
        Me.PP_PREV_NonInjectDrugUsers_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F50Plus
        '
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.Location = New System.Drawing.Point(2196, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.Name = "PP_PREV_NonInjectDrugUsers_F50Plus"
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.TabIndex = 20876
        Me.PP_PREV_NonInjectDrugUsers_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F45to49
        '
        Me.PP_PREV_NonInjectDrugUsers_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F45to49.Location = New System.Drawing.Point(2013, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F45to49.Name = "PP_PREV_NonInjectDrugUsers_F45to49"
        Me.PP_PREV_NonInjectDrugUsers_F45to49.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F45to49.TabIndex = 20875
        Me.PP_PREV_NonInjectDrugUsers_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F40to44
        '
        Me.PP_PREV_NonInjectDrugUsers_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F40to44.Location = New System.Drawing.Point(1830, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F40to44.Name = "PP_PREV_NonInjectDrugUsers_F40to44"
        Me.PP_PREV_NonInjectDrugUsers_F40to44.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F40to44.TabIndex = 20874
        Me.PP_PREV_NonInjectDrugUsers_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F35to39
        '
        Me.PP_PREV_NonInjectDrugUsers_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F35to39.Location = New System.Drawing.Point(1647, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F35to39.Name = "PP_PREV_NonInjectDrugUsers_F35to39"
        Me.PP_PREV_NonInjectDrugUsers_F35to39.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F35to39.TabIndex = 20873
        Me.PP_PREV_NonInjectDrugUsers_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F30to34
        '
        Me.PP_PREV_NonInjectDrugUsers_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F30to34.Location = New System.Drawing.Point(1464, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F30to34.Name = "PP_PREV_NonInjectDrugUsers_F30to34"
        Me.PP_PREV_NonInjectDrugUsers_F30to34.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F30to34.TabIndex = 20872
        Me.PP_PREV_NonInjectDrugUsers_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F25to29
        '
        Me.PP_PREV_NonInjectDrugUsers_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F25to29.Location = New System.Drawing.Point(1281, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F25to29.Name = "PP_PREV_NonInjectDrugUsers_F25to29"
        Me.PP_PREV_NonInjectDrugUsers_F25to29.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_F25to29.TabIndex = 20871
        Me.PP_PREV_NonInjectDrugUsers_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F20to24
        '
        Me.PP_PREV_NonInjectDrugUsers_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F20to24.Location = New System.Drawing.Point(1098, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F20to24.Name = "PP_PREV_NonInjectDrugUsers_F20to24"
        Me.PP_PREV_NonInjectDrugUsers_F20to24.ReadOnly = True

    End Sub
End Class
