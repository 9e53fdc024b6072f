Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Label177
        '
        Label177.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(165, 79)
        Label177.TabIndex = 267
        Label177.Text = "30-34 years"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Label174.AutoSize = True
        Label174.BackColor = System.Drawing.SystemColors.ButtonFace
        Label174.Dock = System.Windows.Forms.DockStyle.Fill
        Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label174.Location = New System.Drawing.Point(1464, 1305)
        Label174.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(165, 79)
        Label174.TabIndex = 258
        Label174.Text = "30-34 years"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Label180.AutoSize = True
        Label180.BackColor = System.Drawing.SystemColors.ButtonFace
        Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label180.Location = New System.Drawing.Point(920, 3411)
        Label180.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(160, 79)
        Label180.TabIndex = 261
        Label180.Text = "15-19 years"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Label179.AutoSize = True
        Label179.BackColor = System.Drawing.SystemColors.ButtonFace
        Label179.Dock = System.Windows.Forms.DockStyle.Fill
        Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.Location = New System.Drawing.Point(1098, 3411)
        Label179.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(165, 79)
        Label179.TabIndex = 262
        Label179.Text = "20-24 years"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Label178.AutoSize = True
        Label178.BackColor = System.Drawing.SystemColors.ButtonFace
        Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label178.Location = New System.Drawing.Point(1281, 3411)
        Label178.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(165, 79)
        Label178.TabIndex = 263
        Label178.Text = "25-29 years"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Label169.AutoSize = True
        Label169.BackColor = System.Drawing.SystemColors.ButtonFace
        Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.Location = New System.Drawing.Point(1281, 1305)
        Label169.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(165, 79)
        Label169.TabIndex = 254
        Label169.Text = "25-29 years"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Label168.AutoSize = True
        Label168.BackColor = System.Drawing.SystemColors.ButtonFace
        Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.Location = New System.Drawing.Point(1098, 1305)
        Label168.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(165, 79)
        Label168.TabIndex = 253
        Label168.Text = "20-24 years"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.BackColor = System.Drawing.SystemColors.ButtonFace
        Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.Location = New System.Drawing.Point(920, 1305)
        Label167.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(160, 79)
        Label167.TabIndex = 252
        Label167.Text = "15-19 years"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.BackColor = System.Drawing.SystemColors.ButtonFace
        Label166.Dock = System.Windows.Forms.DockStyle.Fill
        Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label166.Location = New System.Drawing.Point(1830, 1305)
        Label166.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(165, 79)
        Label166.TabIndex = 259
        Label166.Text = "40-44 years"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Label165.AutoSize = True
        Label165.BackColor = System.Drawing.SystemColors.ButtonFace
        Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.Location = New System.Drawing.Point(2013, 1305)
        Label165.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(165, 79)
        Label165.TabIndex = 257
        Label165.Text = "45-49 years"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.BackColor = System.Drawing.SystemColors.ButtonFace
        Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(2196, 1305)
        Label164.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(165, 79)
        Label164.TabIndex = 256
        Label164.Text = "50+ years"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.SystemColors.ButtonFace
        Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(2371, 1305)
        Label78.Margin = New System.Windows.Forms.Padding(0)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(227, 79)
        Label78.TabIndex = 260
        Label78.Text = "Total"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.SystemColors.AppWorkspace
        TableLayoutPanel_KVP.SetColumnSpan(Label20, 11)
        Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(2, 2034)
        Label20.Margin = New System.Windows.Forms.Padding(0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(2596, 79)
        Label20.TabIndex = 297
        Label20.Text = "Disaggregated by Priority Population Type"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Label21.AutoSize = True
        TableLayoutPanel_KVP.SetColumnSpan(Label21, 2)
        Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(10, 1305)
        Label21.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(892, 79)
        Label21.TabIndex = 296
        Label21.Text = "Disaggregated by Testing Services"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel4
        '
        tableLayoutPanel4.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        tableLayoutPanel4.ColumnCount = 2
        tableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel4.Controls.Add(Label40, 1, 1)
        tableLayoutPanel4.Controls.Add(Label45, 1, 0)
        tableLayoutPanel4.Controls.Add(Label46, 0, 0)
        tableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        tableLayoutPanel4.Location = New System.Drawing.Point(575, 981)
        tableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        tableLayoutPanel4.Name = "tableLayoutPanel4"
        tableLayoutPanel4.RowCount = 2
        TableLayoutPanel_KVP.SetRowSpan(tableLayoutPanel4, 2)
        tableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel4.Size = New System.Drawing.Size(335, 160)
        tableLayoutPanel4.TabIndex = 20632
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.SystemColors.ButtonFace
        Label40.Dock = DockStyle.Fill
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(168, 80)
        Label40.Margin = New System.Windows.Forms.Padding(0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(166, 79)
        Label40.TabIndex = 254
        Label40.Text = "Female"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.SystemColors.ButtonFace
        Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(168, 1)
        Label45.Margin = New System.Windows.Forms.Padding(0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(166, 78)
        Label45.TabIndex = 253
        Label45.Text = "Male"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.SystemColors.ButtonFace
        Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(1, 1)
        Label46.Margin = New System.Windows.Forms.Padding(0)
        Label46.Name = "Label46"
        tableLayoutPanel4.SetRowSpan(Label46, 2)
        Label46.Size = New System.Drawing.Size(166, 158)
        Label46.TabIndex = 248
        Label46.Text = "PWID"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.BackColor = System.Drawing.SystemColors.ButtonFace
        Label58.Dock = DockStyle.Fill
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.Location = New System.Drawing.Point(583, 900)
        Label58.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(319, 79)
        Label58.TabIndex = 20631
        Label58.Text = "MSM"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.BackColor = System.Drawing.SystemColors.ButtonFace
        Label61.Dock = DockStyle.Fill
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(583, 819)
        Label61.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(319, 79)
        Label61.TabIndex = 20630
        Label61.Text = "FSW"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel2
        '
        tableLayoutPanel2.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        tableLayoutPanel2.ColumnCount = 2
        tableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel2.Controls.Add(Label62, 1, 1)
        tableLayoutPanel2.Controls.Add(Label63, 1, 0)
        tableLayoutPanel2.Controls.Add(Label64, 0, 0)
        tableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        tableLayoutPanel2.Location = New System.Drawing.Point(575, 657)
        tableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        tableLayoutPanel2.Name = "tableLayoutPanel2"
        tableLayoutPanel2.RowCount = 2
        TableLayoutPanel_KVP.SetRowSpan(tableLayoutPanel2, 2)
        tableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        tableLayoutPanel2.Size = New System.Drawing.Size(335, 160)
        tableLayoutPanel2.TabIndex = 20632
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.BackColor = System.Drawing.SystemColors.ButtonFace
        Label62.Dock = DockStyle.Fill
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(168, 80)
        Label62.Margin = New System.Windows.Forms.Padding(0)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(166, 79)
        Label62.TabIndex = 254
        Label62.Text = "Female"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.BackColor = System.Drawing.SystemColors.ButtonFace
        Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(168, 1)
        Label63.Margin = New System.Windows.Forms.Padding(0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(166, 78)
        Label63.TabIndex = 253
        Label63.Text = "Male"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(1, 1)
        Label64.Margin = New System.Windows.Forms.Padding(0)
        Label64.Name = "Label64"
        tableLayoutPanel2.SetRowSpan(Label64, 2)
        Label64.Size = New System.Drawing.Size(166, 158)
        Label64.TabIndex = 248
        Label64.Text = "PWID"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Label65.Dock = DockStyle.Fill
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(583, 576)
        Label65.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(319, 79)
        Label65.TabIndex = 20631
        Label65.Text = "MSM"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.BackColor = System.Drawing.SystemColors.ButtonFace
        Label66.Dock = DockStyle.Fill
        Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.Location = New System.Drawing.Point(583, 495)
        Label66.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(319, 79)
        Label66.TabIndex = 20630
        Label66.Text = "FSW"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.BackColor = System.Drawing.SystemColors.ButtonFace
        Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(2371, 83)
        Label67.Margin = New System.Windows.Forms.Padding(0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(227, 86)
        Label67.TabIndex = 251
        Label67.Text = "Total"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KVP_InitiatedART_PP_FTotal
        '
        KVP_InitiatedART_PP_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_FTotal.BackColor = System.Drawing.SystemColors.Info
        KVP_InitiatedART_PP_FTotal.Location = New System.Drawing.Point(2379, 4552)
        KVP_InitiatedART_PP_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_FTotal.Name = "KVP_InitiatedART_PP_FTotal"
        KVP_InitiatedART_PP_FTotal.Size = New System.Drawing.Size(211, 46)
        KVP_InitiatedART_PP_FTotal.TabIndex = 4134
        KVP_InitiatedART_PP_FTotal.TabStop = False
        KVP_InitiatedART_PP_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F50Plus
        '
        KVP_InitiatedART_PP_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F50Plus.Location = New System.Drawing.Point(2196, 4552)
        KVP_InitiatedART_PP_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F50Plus.Name = "KVP_InitiatedART_PP_F50Plus"
        KVP_InitiatedART_PP_F50Plus.ReadOnly = True
        KVP_InitiatedART_PP_F50Plus.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F50Plus.TabIndex = 20964
        KVP_InitiatedART_PP_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F45to49
        '
        KVP_InitiatedART_PP_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F45to49.Location = New System.Drawing.Point(2013, 4552)
        KVP_InitiatedART_PP_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F45to49.Name = "KVP_InitiatedART_PP_F45to49"
        KVP_InitiatedART_PP_F45to49.ReadOnly = True
        KVP_InitiatedART_PP_F45to49.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F45to49.TabIndex = 20963
        KVP_InitiatedART_PP_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F40to44
        '
        KVP_InitiatedART_PP_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F40to44.Location = New System.Drawing.Point(1830, 4552)
        KVP_InitiatedART_PP_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F40to44.Name = "KVP_InitiatedART_PP_F40to44"
        KVP_InitiatedART_PP_F40to44.ReadOnly = True
        KVP_InitiatedART_PP_F40to44.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F40to44.TabIndex = 20962
        KVP_InitiatedART_PP_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F35to39
        '
        KVP_InitiatedART_PP_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F35to39.Location = New System.Drawing.Point(1647, 4552)
        KVP_InitiatedART_PP_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F35to39.Name = "KVP_InitiatedART_PP_F35to39"
        KVP_InitiatedART_PP_F35to39.ReadOnly = True
        KVP_InitiatedART_PP_F35to39.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F35to39.TabIndex = 20961
        KVP_InitiatedART_PP_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F30to34
        '
        KVP_InitiatedART_PP_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F30to34.Location = New System.Drawing.Point(1464, 4552)
        KVP_InitiatedART_PP_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F30to34.Name = "KVP_InitiatedART_PP_F30to34"
        KVP_InitiatedART_PP_F30to34.ReadOnly = True
        KVP_InitiatedART_PP_F30to34.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F30to34.TabIndex = 20960
        KVP_InitiatedART_PP_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F25to29
        '
        KVP_InitiatedART_PP_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F25to29.Location = New System.Drawing.Point(1281, 4552)
        KVP_InitiatedART_PP_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F25to29.Name = "KVP_InitiatedART_PP_F25to29"
        KVP_InitiatedART_PP_F25to29.ReadOnly = True
        KVP_InitiatedART_PP_F25to29.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F25to29.TabIndex = 20959
        KVP_InitiatedART_PP_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F20to24
        '
        KVP_InitiatedART_PP_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F20to24.Location = New System.Drawing.Point(1098, 4552)
        KVP_InitiatedART_PP_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F20to24.Name = "KVP_InitiatedART_PP_F20to24"
        KVP_InitiatedART_PP_F20to24.ReadOnly = True
        KVP_InitiatedART_PP_F20to24.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PP_F20to24.TabIndex = 20958
        KVP_InitiatedART_PP_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PP_F15to19
        '
        KVP_InitiatedART_PP_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PP_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PP_F15to19.Location = New System.Drawing.Point(920, 4552)
        KVP_InitiatedART_PP_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PP_F15to19.Name = "KVP_InitiatedART_PP_F15to19"
        KVP_InitiatedART_PP_F15to19.ReadOnly = True
        KVP_InitiatedART_PP_F15to19.Size = New System.Drawing.Size(160, 46)
        KVP_InitiatedART_PP_F15to19.TabIndex = 20957
        KVP_InitiatedART_PP_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_FTotal
        '
        KVP_InitiatedART_PWID_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_FTotal.BackColor = System.Drawing.SystemColors.Info
        KVP_InitiatedART_PWID_FTotal.Location = New System.Drawing.Point(2379, 4390)
        KVP_InitiatedART_PWID_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_FTotal.Name = "KVP_InitiatedART_PWID_FTotal"
        KVP_InitiatedART_PWID_FTotal.Size = New System.Drawing.Size(211, 46)
        KVP_InitiatedART_PWID_FTotal.TabIndex = 4125
        KVP_InitiatedART_PWID_FTotal.TabStop = False
        KVP_InitiatedART_PWID_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F50Plus
        '
        KVP_InitiatedART_PWID_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F50Plus.Location = New System.Drawing.Point(2196, 4390)
        KVP_InitiatedART_PWID_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F50Plus.Name = "KVP_InitiatedART_PWID_F50Plus"
        KVP_InitiatedART_PWID_F50Plus.ReadOnly = True
        KVP_InitiatedART_PWID_F50Plus.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F50Plus.TabIndex = 20956
        KVP_InitiatedART_PWID_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F45to49
        '
        KVP_InitiatedART_PWID_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F45to49.Location = New System.Drawing.Point(2013, 4390)
        KVP_InitiatedART_PWID_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F45to49.Name = "KVP_InitiatedART_PWID_F45to49"
        KVP_InitiatedART_PWID_F45to49.ReadOnly = True
        KVP_InitiatedART_PWID_F45to49.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F45to49.TabIndex = 20955
        KVP_InitiatedART_PWID_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F40to44
        '
        KVP_InitiatedART_PWID_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F40to44.Location = New System.Drawing.Point(1830, 4390)
        KVP_InitiatedART_PWID_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F40to44.Name = "KVP_InitiatedART_PWID_F40to44"
        KVP_InitiatedART_PWID_F40to44.ReadOnly = True
        KVP_InitiatedART_PWID_F40to44.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F40to44.TabIndex = 20954
        KVP_InitiatedART_PWID_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F35to39
        '
        KVP_InitiatedART_PWID_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F35to39.Location = New System.Drawing.Point(1647, 4390)
        KVP_InitiatedART_PWID_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F35to39.Name = "KVP_InitiatedART_PWID_F35to39"
        KVP_InitiatedART_PWID_F35to39.ReadOnly = True
        KVP_InitiatedART_PWID_F35to39.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F35to39.TabIndex = 20953
        KVP_InitiatedART_PWID_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F30to34
        '
        KVP_InitiatedART_PWID_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F30to34.Location = New System.Drawing.Point(1464, 4390)
        KVP_InitiatedART_PWID_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F30to34.Name = "KVP_InitiatedART_PWID_F30to34"
        KVP_InitiatedART_PWID_F30to34.ReadOnly = True
        KVP_InitiatedART_PWID_F30to34.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F30to34.TabIndex = 20952
        KVP_InitiatedART_PWID_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F25to29
        '
        KVP_InitiatedART_PWID_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F25to29.Location = New System.Drawing.Point(1281, 4390)
        KVP_InitiatedART_PWID_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F25to29.Name = "KVP_InitiatedART_PWID_F25to29"
        KVP_InitiatedART_PWID_F25to29.ReadOnly = True
        KVP_InitiatedART_PWID_F25to29.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F25to29.TabIndex = 20951
        KVP_InitiatedART_PWID_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F20to24
        '
        KVP_InitiatedART_PWID_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F20to24.Location = New System.Drawing.Point(1098, 4390)
        KVP_InitiatedART_PWID_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F20to24.Name = "KVP_InitiatedART_PWID_F20to24"
        KVP_InitiatedART_PWID_F20to24.ReadOnly = True
        KVP_InitiatedART_PWID_F20to24.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_F20to24.TabIndex = 20950
        KVP_InitiatedART_PWID_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_F15to19
        '
        KVP_InitiatedART_PWID_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_F15to19.Location = New System.Drawing.Point(920, 4390)
        KVP_InitiatedART_PWID_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_F15to19.Name = "KVP_InitiatedART_PWID_F15to19"
        KVP_InitiatedART_PWID_F15to19.ReadOnly = True
        KVP_InitiatedART_PWID_F15to19.Size = New System.Drawing.Size(160, 46)
        KVP_InitiatedART_PWID_F15to19.TabIndex = 20949
        KVP_InitiatedART_PWID_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_MTotal
        '
        KVP_InitiatedART_PWID_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_MTotal.BackColor = System.Drawing.SystemColors.Info
        KVP_InitiatedART_PWID_MTotal.Location = New System.Drawing.Point(2379, 4309)
        KVP_InitiatedART_PWID_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_MTotal.Name = "KVP_InitiatedART_PWID_MTotal"
        KVP_InitiatedART_PWID_MTotal.Size = New System.Drawing.Size(211, 46)
        KVP_InitiatedART_PWID_MTotal.TabIndex = 4116
        KVP_InitiatedART_PWID_MTotal.TabStop = False
        KVP_InitiatedART_PWID_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M50Plus
        '
        KVP_InitiatedART_PWID_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M50Plus.Location = New System.Drawing.Point(2196, 4309)
        KVP_InitiatedART_PWID_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M50Plus.Name = "KVP_InitiatedART_PWID_M50Plus"
        KVP_InitiatedART_PWID_M50Plus.ReadOnly = True
        KVP_InitiatedART_PWID_M50Plus.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M50Plus.TabIndex = 20948
        KVP_InitiatedART_PWID_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M45to49
        '
        KVP_InitiatedART_PWID_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M45to49.Location = New System.Drawing.Point(2013, 4309)
        KVP_InitiatedART_PWID_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M45to49.Name = "KVP_InitiatedART_PWID_M45to49"
        KVP_InitiatedART_PWID_M45to49.ReadOnly = True
        KVP_InitiatedART_PWID_M45to49.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M45to49.TabIndex = 20947
        KVP_InitiatedART_PWID_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M40to44
        '
        KVP_InitiatedART_PWID_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M40to44.Location = New System.Drawing.Point(1830, 4309)
        KVP_InitiatedART_PWID_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M40to44.Name = "KVP_InitiatedART_PWID_M40to44"
        KVP_InitiatedART_PWID_M40to44.ReadOnly = True
        KVP_InitiatedART_PWID_M40to44.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M40to44.TabIndex = 20946
        KVP_InitiatedART_PWID_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M35to39
        '
        KVP_InitiatedART_PWID_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M35to39.Location = New System.Drawing.Point(1647, 4309)
        KVP_InitiatedART_PWID_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M35to39.Name = "KVP_InitiatedART_PWID_M35to39"
        KVP_InitiatedART_PWID_M35to39.ReadOnly = True
        KVP_InitiatedART_PWID_M35to39.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M35to39.TabIndex = 20945
        KVP_InitiatedART_PWID_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M30to34
        '
        KVP_InitiatedART_PWID_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M30to34.Location = New System.Drawing.Point(1464, 4309)
        KVP_InitiatedART_PWID_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M30to34.Name = "KVP_InitiatedART_PWID_M30to34"
        KVP_InitiatedART_PWID_M30to34.ReadOnly = True
        KVP_InitiatedART_PWID_M30to34.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M30to34.TabIndex = 20944
        KVP_InitiatedART_PWID_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M25to29
        '
        KVP_InitiatedART_PWID_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M25to29.Location = New System.Drawing.Point(1281, 4309)
        KVP_InitiatedART_PWID_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M25to29.Name = "KVP_InitiatedART_PWID_M25to29"
        KVP_InitiatedART_PWID_M25to29.ReadOnly = True
        KVP_InitiatedART_PWID_M25to29.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M25to29.TabIndex = 20943
        KVP_InitiatedART_PWID_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M20to24
        '
        KVP_InitiatedART_PWID_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M20to24.Location = New System.Drawing.Point(1098, 4309)
        KVP_InitiatedART_PWID_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M20to24.Name = "KVP_InitiatedART_PWID_M20to24"
        KVP_InitiatedART_PWID_M20to24.ReadOnly = True
        KVP_InitiatedART_PWID_M20to24.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_PWID_M20to24.TabIndex = 20942
        KVP_InitiatedART_PWID_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_PWID_M15to19
        '
        KVP_InitiatedART_PWID_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_PWID_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_PWID_M15to19.Location = New System.Drawing.Point(920, 4309)
        KVP_InitiatedART_PWID_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_PWID_M15to19.Name = "KVP_InitiatedART_PWID_M15to19"
        KVP_InitiatedART_PWID_M15to19.ReadOnly = True
        KVP_InitiatedART_PWID_M15to19.Size = New System.Drawing.Size(160, 46)
        KVP_InitiatedART_PWID_M15to19.TabIndex = 20941
        KVP_InitiatedART_PWID_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_MTotal
        '
        KVP_InitiatedART_MSM_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_MTotal.BackColor = System.Drawing.SystemColors.Info
        KVP_InitiatedART_MSM_MTotal.Location = New System.Drawing.Point(2379, 4228)
        KVP_InitiatedART_MSM_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_MTotal.Name = "KVP_InitiatedART_MSM_MTotal"
        KVP_InitiatedART_MSM_MTotal.Size = New System.Drawing.Size(211, 46)
        KVP_InitiatedART_MSM_MTotal.TabIndex = 4107
        KVP_InitiatedART_MSM_MTotal.TabStop = False
        KVP_InitiatedART_MSM_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M50Plus
        '
        KVP_InitiatedART_MSM_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M50Plus.Location = New System.Drawing.Point(2196, 4228)
        KVP_InitiatedART_MSM_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M50Plus.Name = "KVP_InitiatedART_MSM_M50Plus"
        KVP_InitiatedART_MSM_M50Plus.ReadOnly = True
        KVP_InitiatedART_MSM_M50Plus.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M50Plus.TabIndex = 20940
        KVP_InitiatedART_MSM_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M45to49
        '
        KVP_InitiatedART_MSM_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M45to49.Location = New System.Drawing.Point(2013, 4228)
        KVP_InitiatedART_MSM_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M45to49.Name = "KVP_InitiatedART_MSM_M45to49"
        KVP_InitiatedART_MSM_M45to49.ReadOnly = True
        KVP_InitiatedART_MSM_M45to49.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M45to49.TabIndex = 20939
        KVP_InitiatedART_MSM_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M40to44
        '
        KVP_InitiatedART_MSM_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M40to44.Location = New System.Drawing.Point(1830, 4228)
        KVP_InitiatedART_MSM_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M40to44.Name = "KVP_InitiatedART_MSM_M40to44"
        KVP_InitiatedART_MSM_M40to44.ReadOnly = True
        KVP_InitiatedART_MSM_M40to44.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M40to44.TabIndex = 20938
        KVP_InitiatedART_MSM_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M35to39
        '
        KVP_InitiatedART_MSM_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M35to39.Location = New System.Drawing.Point(1647, 4228)
        KVP_InitiatedART_MSM_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M35to39.Name = "KVP_InitiatedART_MSM_M35to39"
        KVP_InitiatedART_MSM_M35to39.ReadOnly = True
        KVP_InitiatedART_MSM_M35to39.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M35to39.TabIndex = 20937
        KVP_InitiatedART_MSM_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M30to34
        '
        KVP_InitiatedART_MSM_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M30to34.Location = New System.Drawing.Point(1464, 4228)
        KVP_InitiatedART_MSM_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M30to34.Name = "KVP_InitiatedART_MSM_M30to34"
        KVP_InitiatedART_MSM_M30to34.ReadOnly = True
        KVP_InitiatedART_MSM_M30to34.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M30to34.TabIndex = 20936
        KVP_InitiatedART_MSM_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M25to29
        '
        KVP_InitiatedART_MSM_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M25to29.Location = New System.Drawing.Point(1281, 4228)
        KVP_InitiatedART_MSM_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M25to29.Name = "KVP_InitiatedART_MSM_M25to29"
        KVP_InitiatedART_MSM_M25to29.ReadOnly = True
        KVP_InitiatedART_MSM_M25to29.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M25to29.TabIndex = 20935
        KVP_InitiatedART_MSM_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M20to24
        '
        KVP_InitiatedART_MSM_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M20to24.Location = New System.Drawing.Point(1098, 4228)
        KVP_InitiatedART_MSM_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M20to24.Name = "KVP_InitiatedART_MSM_M20to24"
        KVP_InitiatedART_MSM_M20to24.ReadOnly = True
        KVP_InitiatedART_MSM_M20to24.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_MSM_M20to24.TabIndex = 20934
        KVP_InitiatedART_MSM_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_MSM_M15to19
        '
        KVP_InitiatedART_MSM_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_MSM_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_MSM_M15to19.Location = New System.Drawing.Point(920, 4228)
        KVP_InitiatedART_MSM_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_MSM_M15to19.Name = "KVP_InitiatedART_MSM_M15to19"
        KVP_InitiatedART_MSM_M15to19.ReadOnly = True
        KVP_InitiatedART_MSM_M15to19.Size = New System.Drawing.Size(160, 46)
        KVP_InitiatedART_MSM_M15to19.TabIndex = 20933
        KVP_InitiatedART_MSM_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_FTotal
        '
        KVP_InitiatedART_FSW_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_FSW_FTotal.BackColor = System.Drawing.SystemColors.Info
        KVP_InitiatedART_FSW_FTotal.Location = New System.Drawing.Point(2379, 4147)
        KVP_InitiatedART_FSW_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_FSW_FTotal.Name = "KVP_InitiatedART_FSW_FTotal"
        KVP_InitiatedART_FSW_FTotal.Size = New System.Drawing.Size(211, 46)
        KVP_InitiatedART_FSW_FTotal.TabIndex = 4089
        KVP_InitiatedART_FSW_FTotal.TabStop = False
        KVP_InitiatedART_FSW_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F50Plus
        '
        KVP_InitiatedART_FSW_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_FSW_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KVP_InitiatedART_FSW_F50Plus.Location = New System.Drawing.Point(2196, 4147)
        KVP_InitiatedART_FSW_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KVP_InitiatedART_FSW_F50Plus.Name = "KVP_InitiatedART_FSW_F50Plus"
        KVP_InitiatedART_FSW_F50Plus.ReadOnly = True
        KVP_InitiatedART_FSW_F50Plus.Size = New System.Drawing.Size(165, 46)
        KVP_InitiatedART_FSW_F50Plus.TabIndex = 20932
        KVP_InitiatedART_FSW_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F45to49
        '
        KVP_InitiatedART_FSW_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KVP_InitiatedART_FSW_F45to49.BackColor = System.Drawing.SystemColors.HighlightText

    End Sub
End Class
