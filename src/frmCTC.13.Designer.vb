Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCTC))
        '
        'TVTM25to29_Ret
        '
        Me.TVTM25to29_Ret.Location = New System.Drawing.Point(647, 334)
        Me.TVTM25to29_Ret.MaxLength = 20
        Me.TVTM25to29_Ret.Name = "TVTM25to29_Ret"
        Me.TVTM25to29_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM25to29_Ret.TabIndex = 10055
        Me.TVTM25to29_Ret.TabStop = False
        Me.TVTM25to29_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF25to29_Ret
        '
        Me.TVTF25to29_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF25to29_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF25to29_Ret.Enabled = False
        Me.TVTF25to29_Ret.Location = New System.Drawing.Point(728, 334)
        Me.TVTF25to29_Ret.MaxLength = 20
        Me.TVTF25to29_Ret.Name = "TVTF25to29_Ret"
        Me.TVTF25to29_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF25to29_Ret.TabIndex = 10056
        Me.TVTF25to29_Ret.TabStop = False
        Me.TVTF25to29_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM20to24_Ret
        '
        Me.TVTM20to24_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM20to24_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM20to24_Ret.Enabled = False
        Me.TVTM20to24_Ret.Location = New System.Drawing.Point(647, 303)
        Me.TVTM20to24_Ret.MaxLength = 20
        Me.TVTM20to24_Ret.Name = "TVTM20to24_Ret"
        Me.TVTM20to24_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM20to24_Ret.TabIndex = 10047
        Me.TVTM20to24_Ret.TabStop = False
        Me.TVTM20to24_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF20to24_Ret
        '
        Me.TVTF20to24_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF20to24_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF20to24_Ret.Enabled = False
        Me.TVTF20to24_Ret.Location = New System.Drawing.Point(728, 303)
        Me.TVTF20to24_Ret.MaxLength = 20
        Me.TVTF20to24_Ret.Name = "TVTF20to24_Ret"
        Me.TVTF20to24_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF20to24_Ret.TabIndex = 10048
        Me.TVTF20to24_Ret.TabStop = False
        Me.TVTF20to24_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM15to19_Ret
        '
        Me.TVTM15to19_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM15to19_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM15to19_Ret.Enabled = False
        Me.TVTM15to19_Ret.Location = New System.Drawing.Point(647, 272)
        Me.TVTM15to19_Ret.MaxLength = 20
        Me.TVTM15to19_Ret.Name = "TVTM15to19_Ret"
        Me.TVTM15to19_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM15to19_Ret.TabIndex = 10039
        Me.TVTM15to19_Ret.TabStop = False
        Me.TVTM15to19_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF15to19_Ret
        '
        Me.TVTF15to19_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF15to19_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF15to19_Ret.Enabled = False
        Me.TVTF15to19_Ret.Location = New System.Drawing.Point(728, 272)
        Me.TVTF15to19_Ret.MaxLength = 20
        Me.TVTF15to19_Ret.Name = "TVTF15to19_Ret"
        Me.TVTF15to19_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF15to19_Ret.TabIndex = 10040
        Me.TVTF15to19_Ret.TabStop = False
        Me.TVTF15to19_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM10to14_Ret
        '
        Me.TVTM10to14_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM10to14_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM10to14_Ret.Enabled = False
        Me.TVTM10to14_Ret.Location = New System.Drawing.Point(647, 241)
        Me.TVTM10to14_Ret.MaxLength = 20
        Me.TVTM10to14_Ret.Name = "TVTM10to14_Ret"
        Me.TVTM10to14_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM10to14_Ret.TabIndex = 10031
        Me.TVTM10to14_Ret.TabStop = False
        Me.TVTM10to14_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF10to14_Ret
        '
        Me.TVTF10to14_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF10to14_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF10to14_Ret.Enabled = False
        Me.TVTF10to14_Ret.Location = New System.Drawing.Point(728, 241)
        Me.TVTF10to14_Ret.MaxLength = 20
        Me.TVTF10to14_Ret.Name = "TVTF10to14_Ret"
        Me.TVTF10to14_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF10to14_Ret.TabIndex = 10032
        Me.TVTF10to14_Ret.TabStop = False
        Me.TVTF10to14_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM1to4_Ret
        '
        Me.TVTM1to4_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM1to4_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM1to4_Ret.Enabled = False
        Me.TVTM1to4_Ret.Location = New System.Drawing.Point(647, 179)
        Me.TVTM1to4_Ret.MaxLength = 20
        Me.TVTM1to4_Ret.Name = "TVTM1to4_Ret"
        Me.TVTM1to4_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM1to4_Ret.TabIndex = 10015
        Me.TVTM1to4_Ret.TabStop = False
        Me.TVTM1to4_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF1to4_Ret
        '
        Me.TVTF1to4_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF1to4_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF1to4_Ret.Enabled = False
        Me.TVTF1to4_Ret.Location = New System.Drawing.Point(728, 179)
        Me.TVTF1to4_Ret.MaxLength = 20
        Me.TVTF1to4_Ret.Name = "TVTF1to4_Ret"
        Me.TVTF1to4_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF1to4_Ret.TabIndex = 10016
        Me.TVTF1to4_Ret.TabStop = False
        Me.TVTF1to4_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label269.Location = New System.Drawing.Point(621, 1)
        Me.Label269.Margin = New System.Windows.Forms.Padding(0)
        Me.Label269.Name = "Label269"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label269, 18)
        Me.Label269.Size = New System.Drawing.Size(12, 607)
        Me.Label269.TabIndex = 3901
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label231, 3)
        Me.Label231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(634, 1)
        Me.Label231.Margin = New System.Windows.Forms.Padding(0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(242, 100)
        Me.Label231.TabIndex = 3876
        Me.Label231.Text = "% retained"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Retention1
        '
        Me.Retention1.AutoScroll = True
        Me.Retention1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Retention1.Controls.Add(Me.TableLayoutPanel18)
        Me.Retention1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Retention1.Location = New System.Drawing.Point(4, 28)
        Me.Retention1.Margin = New System.Windows.Forms.Padding(0)
        Me.Retention1.Name = "Retention1"
        Me.Retention1.Padding = New System.Windows.Forms.Padding(3)
        Me.Retention1.Size = New System.Drawing.Size(1052, 1208)
        Me.Retention1.TabIndex = 4
        Me.Retention1.Text = "Retention_Old"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel18.ColumnCount = 11
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.BreastFeed, 10, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Pregnant, 9, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.F20Plus, 8, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.F15to19, 7, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.F5to14, 6, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.FLT5, 5, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.M20Plus, 4, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.M15to19, 3, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.M5to14, 2, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.MLT5, 1, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Label152, 5, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label153, 8, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label154, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label155, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label156, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label157, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label158, 4, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label159, 5, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label160, 6, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label161, 7, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label162, 9, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label163, 10, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label164, 0, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_MLT5, 1, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_MLT5, 1, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_M5to14, 2, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_M5to14, 2, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den1_M15to19, 3, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num1_M15to19, 3, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_M20Plus, 4, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_M20Plus, 4, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_FLT5, 5, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_FLT5, 5, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_F5to14, 6, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_F5to14, 6, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den1_F15to19, 7, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num1_F15to19, 7, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_F20Plus, 8, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_F20Plus, 8, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_Pregnant, 9, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_Pregnant, 9, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Den_BreastFeed, 10, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Num_BreastFeed, 10, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Label165, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Label166, 0, 2)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(2, 6)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 5
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(1030, 182)
        Me.TableLayoutPanel18.TabIndex = 1
        '
        'BreastFeed
        '
        Me.BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BreastFeed.BackColor = System.Drawing.SystemColors.Info
        Me.BreastFeed.Enabled = False
        Me.BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreastFeed.Location = New System.Drawing.Point(969, 149)
        Me.BreastFeed.Name = "BreastFeed"
        Me.BreastFeed.ReadOnly = True
        Me.BreastFeed.Size = New System.Drawing.Size(54, 26)
        Me.BreastFeed.TabIndex = 9530
        Me.BreastFeed.TabStop = False
        Me.BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pregnant
        '
        Me.Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pregnant.BackColor = System.Drawing.SystemColors.Info
        Me.Pregnant.Enabled = False
        Me.Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pregnant.Location = New System.Drawing.Point(904, 149)
        Me.Pregnant.Name = "Pregnant"
        Me.Pregnant.ReadOnly = True
        Me.Pregnant.Size = New System.Drawing.Size(54, 26)
        Me.Pregnant.TabIndex = 9529
        Me.Pregnant.TabStop = False
        Me.Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20Plus
        '
        Me.F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20Plus.BackColor = System.Drawing.SystemColors.Info
        Me.F20Plus.Enabled = False
        Me.F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F20Plus.Location = New System.Drawing.Point(841, 149)
        Me.F20Plus.Name = "F20Plus"
        Me.F20Plus.ReadOnly = True
        Me.F20Plus.Size = New System.Drawing.Size(54, 26)
        Me.F20Plus.TabIndex = 9528
        Me.F20Plus.TabStop = False
        Me.F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19
        '
        Me.F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19.BackColor = System.Drawing.SystemColors.Info
        Me.F15to19.Enabled = False
        Me.F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F15to19.Location = New System.Drawing.Point(779, 149)
        Me.F15to19.Name = "F15to19"
        Me.F15to19.ReadOnly = True
        Me.F15to19.Size = New System.Drawing.Size(54, 26)
        Me.F15to19.TabIndex = 9527
        Me.F15to19.TabStop = False
        Me.F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14
        '
        Me.F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14.BackColor = System.Drawing.SystemColors.Info
        Me.F5to14.Enabled = False
        Me.F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F5to14.Location = New System.Drawing.Point(717, 149)
        Me.F5to14.Name = "F5to14"
        Me.F5to14.ReadOnly = True
        Me.F5to14.Size = New System.Drawing.Size(54, 26)
        Me.F5to14.TabIndex = 9526
        Me.F5to14.TabStop = False
        Me.F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT5
        '
        Me.FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT5.BackColor = System.Drawing.SystemColors.Info
        Me.FLT5.Enabled = False
        Me.FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLT5.Location = New System.Drawing.Point(655, 149)
        Me.FLT5.Name = "FLT5"
        Me.FLT5.ReadOnly = True
        Me.FLT5.Size = New System.Drawing.Size(54, 26)
        Me.FLT5.TabIndex = 9525
        Me.FLT5.TabStop = False
        Me.FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20Plus
        '
        Me.M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20Plus.BackColor = System.Drawing.SystemColors.Info
        Me.M20Plus.Enabled = False
        Me.M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M20Plus.Location = New System.Drawing.Point(593, 149)
        Me.M20Plus.Name = "M20Plus"
        Me.M20Plus.ReadOnly = True
        Me.M20Plus.Size = New System.Drawing.Size(54, 26)
        Me.M20Plus.TabIndex = 9524
        Me.M20Plus.TabStop = False
        Me.M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19
        '
        Me.M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19.BackColor = System.Drawing.SystemColors.Info
        Me.M15to19.Enabled = False
        Me.M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M15to19.Location = New System.Drawing.Point(531, 149)
        Me.M15to19.Name = "M15to19"
        Me.M15to19.ReadOnly = True
        Me.M15to19.Size = New System.Drawing.Size(54, 26)
        Me.M15to19.TabIndex = 9523
        Me.M15to19.TabStop = False
        Me.M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14
        '
        Me.M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14.BackColor = System.Drawing.SystemColors.Info
        Me.M5to14.Enabled = False
        Me.M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5to14.Location = New System.Drawing.Point(469, 149)
        Me.M5to14.Name = "M5to14"
        Me.M5to14.ReadOnly = True
        Me.M5to14.Size = New System.Drawing.Size(54, 26)
        Me.M5to14.TabIndex = 9522
        Me.M5to14.TabStop = False
        Me.M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT5
        '
        Me.MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT5.BackColor = System.Drawing.SystemColors.Info
        Me.MLT5.Enabled = False
        Me.MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLT5.Location = New System.Drawing.Point(407, 149)
        Me.MLT5.Name = "MLT5"
        Me.MLT5.ReadOnly = True
        Me.MLT5.Size = New System.Drawing.Size(54, 26)
        Me.MLT5.TabIndex = 9521
        Me.MLT5.TabStop = False
        Me.MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel18.SetColumnSpan(Me.Label152, 6)
        Me.Label152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(652, 2)
        Me.Label152.Margin = New System.Windows.Forms.Padding(0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(376, 30)
        Me.Label152.TabIndex = 19
        Me.Label152.Text = "Female"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(841, 34)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(54, 35)
        Me.Label153.TabIndex = 3
        Me.Label153.Text = "20+ years"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel18.SetColumnSpan(Me.Label154, 4)
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(404, 2)
        Me.Label154.Margin = New System.Windows.Forms.Padding(0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(246, 30)
        Me.Label154.TabIndex = 0
        Me.Label154.Text = "Male"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(407, 34)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(54, 35)
        Me.Label155.TabIndex = 8
        Me.Label155.Text = "<5     years"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(469, 34)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(54, 35)
        Me.Label156.TabIndex = 9
        Me.Label156.Text = "5-14 years"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(531, 34)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(54, 35)
        Me.Label157.TabIndex = 10
        Me.Label157.Text = "15-19 years"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(593, 34)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(54, 35)
        Me.Label158.TabIndex = 11
        Me.Label158.Text = "20+ years"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(655, 34)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(54, 35)
        Me.Label159.TabIndex = 12
        Me.Label159.Text = "<5    years"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(717, 34)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(54, 35)
        Me.Label160.TabIndex = 13
        Me.Label160.Text = "5-14 years"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(779, 34)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(54, 35)
        Me.Label161.TabIndex = 14
        Me.Label161.Text = "15-19 years"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(903, 34)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(57, 35)
        Me.Label162.TabIndex = 15
        Me.Label162.Text = "Pregnant"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(968, 34)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(57, 35)
        Me.Label163.TabIndex = 16
        Me.Label163.Text = "Breast Feed"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(5, 145)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(392, 35)
        Me.Label164.TabIndex = 31
        Me.Label164.Text = "Percentage of adults and children known to be alive and on treatment 12 months aft" &
    "er initiation of antiretroviral therapy"
        '
        'Den_MLT5
        '
        Me.Den_MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_MLT5.Location = New System.Drawing.Point(407, 112)
        Me.Den_MLT5.Name = "Den_MLT5"
        Me.Den_MLT5.Size = New System.Drawing.Size(54, 26)
        Me.Den_MLT5.TabIndex = 9511
        Me.Den_MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_MLT5
        '
        Me.Num_MLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_MLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_MLT5.Location = New System.Drawing.Point(407, 75)
        Me.Num_MLT5.Name = "Num_MLT5"
        Me.Num_MLT5.Size = New System.Drawing.Size(54, 26)
        Me.Num_MLT5.TabIndex = 9501
        Me.Num_MLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M5to14
        '
        Me.Den_M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_M5to14.Location = New System.Drawing.Point(469, 112)
        Me.Den_M5to14.Name = "Den_M5to14"
        Me.Den_M5to14.Size = New System.Drawing.Size(54, 26)
        Me.Den_M5to14.TabIndex = 9512
        Me.Den_M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M5to14
        '
        Me.Num_M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_M5to14.Location = New System.Drawing.Point(469, 75)
        Me.Num_M5to14.Name = "Num_M5to14"
        Me.Num_M5to14.Size = New System.Drawing.Size(54, 26)
        Me.Num_M5to14.TabIndex = 9502
        Me.Num_M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den1_M15to19
        '
        Me.Den1_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den1_M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den1_M15to19.Location = New System.Drawing.Point(531, 112)
        Me.Den1_M15to19.Name = "Den1_M15to19"
        Me.Den1_M15to19.Size = New System.Drawing.Size(54, 26)
        Me.Den1_M15to19.TabIndex = 9513
        Me.Den1_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num1_M15to19
        '
        Me.Num1_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num1_M15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1_M15to19.Location = New System.Drawing.Point(531, 75)
        Me.Num1_M15to19.Name = "Num1_M15to19"
        Me.Num1_M15to19.Size = New System.Drawing.Size(54, 26)
        Me.Num1_M15to19.TabIndex = 9503
        Me.Num1_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M20Plus
        '
        Me.Den_M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_M20Plus.Location = New System.Drawing.Point(593, 112)
        Me.Den_M20Plus.Name = "Den_M20Plus"
        Me.Den_M20Plus.Size = New System.Drawing.Size(54, 26)
        Me.Den_M20Plus.TabIndex = 9514
        Me.Den_M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M20Plus
        '
        Me.Num_M20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_M20Plus.Location = New System.Drawing.Point(593, 75)
        Me.Num_M20Plus.Name = "Num_M20Plus"
        Me.Num_M20Plus.Size = New System.Drawing.Size(54, 26)
        Me.Num_M20Plus.TabIndex = 9504
        Me.Num_M20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_FLT5
        '
        Me.Den_FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_FLT5.Location = New System.Drawing.Point(655, 112)
        Me.Den_FLT5.Name = "Den_FLT5"
        Me.Den_FLT5.Size = New System.Drawing.Size(54, 26)
        Me.Den_FLT5.TabIndex = 9515
        Me.Den_FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_FLT5
        '
        Me.Num_FLT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_FLT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_FLT5.Location = New System.Drawing.Point(655, 75)
        Me.Num_FLT5.Name = "Num_FLT5"
        Me.Num_FLT5.Size = New System.Drawing.Size(54, 26)
        Me.Num_FLT5.TabIndex = 9505
        Me.Num_FLT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F5to14
        '
        Me.Den_F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_F5to14.Location = New System.Drawing.Point(717, 112)
        Me.Den_F5to14.Name = "Den_F5to14"
        Me.Den_F5to14.Size = New System.Drawing.Size(54, 26)
        Me.Den_F5to14.TabIndex = 9516
        Me.Den_F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F5to14
        '
        Me.Num_F5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_F5to14.Location = New System.Drawing.Point(717, 75)
        Me.Num_F5to14.Name = "Num_F5to14"
        Me.Num_F5to14.Size = New System.Drawing.Size(54, 26)
        Me.Num_F5to14.TabIndex = 9506
        Me.Num_F5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den1_F15to19
        '
        Me.Den1_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den1_F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den1_F15to19.Location = New System.Drawing.Point(779, 112)
        Me.Den1_F15to19.Name = "Den1_F15to19"
        Me.Den1_F15to19.Size = New System.Drawing.Size(54, 26)
        Me.Den1_F15to19.TabIndex = 9517
        Me.Den1_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num1_F15to19
        '
        Me.Num1_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num1_F15to19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1_F15to19.Location = New System.Drawing.Point(779, 75)
        Me.Num1_F15to19.Name = "Num1_F15to19"
        Me.Num1_F15to19.Size = New System.Drawing.Size(54, 26)
        Me.Num1_F15to19.TabIndex = 9507
        Me.Num1_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F20Plus
        '
        Me.Den_F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_F20Plus.Location = New System.Drawing.Point(841, 112)
        Me.Den_F20Plus.Name = "Den_F20Plus"
        Me.Den_F20Plus.Size = New System.Drawing.Size(54, 26)
        Me.Den_F20Plus.TabIndex = 9518
        Me.Den_F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F20Plus
        '
        Me.Num_F20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F20Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_F20Plus.Location = New System.Drawing.Point(841, 75)
        Me.Num_F20Plus.Name = "Num_F20Plus"
        Me.Num_F20Plus.Size = New System.Drawing.Size(54, 26)
        Me.Num_F20Plus.TabIndex = 9508
        Me.Num_F20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_Pregnant
        '
        Me.Den_Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_Pregnant.Location = New System.Drawing.Point(903, 112)
        Me.Den_Pregnant.Name = "Den_Pregnant"
        Me.Den_Pregnant.Size = New System.Drawing.Size(57, 26)
        Me.Den_Pregnant.TabIndex = 9519
        Me.Den_Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_Pregnant
        '
        Me.Num_Pregnant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_Pregnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Pregnant.Location = New System.Drawing.Point(904, 75)
        Me.Num_Pregnant.Name = "Num_Pregnant"
        Me.Num_Pregnant.Size = New System.Drawing.Size(54, 26)
        Me.Num_Pregnant.TabIndex = 9509
        Me.Num_Pregnant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_BreastFeed
        '
        Me.Den_BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_BreastFeed.Location = New System.Drawing.Point(968, 112)
        Me.Den_BreastFeed.Name = "Den_BreastFeed"
        Me.Den_BreastFeed.Size = New System.Drawing.Size(57, 26)
        Me.Den_BreastFeed.TabIndex = 9520
        Me.Den_BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_BreastFeed
        '
        Me.Num_BreastFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_BreastFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_BreastFeed.Location = New System.Drawing.Point(969, 75)
        Me.Num_BreastFeed.Name = "Num_BreastFeed"
        Me.Num_BreastFeed.Size = New System.Drawing.Size(54, 26)
        Me.Num_BreastFeed.TabIndex = 9510
        Me.Num_BreastFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(5, 108)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(383, 35)
        Me.Label165.TabIndex = 30
        Me.Label165.Text = resources.GetString("Label165.Text")
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(5, 71)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(388, 35)
        Me.Label166.TabIndex = 29
        Me.Label166.Text = "[Num]: Number of adults and children who are still alive and on treatment at 12 mo" &
    "nths after initiating ART (Subset of [Den])"
        '
        'Care
        '
        Me.Care.AutoScroll = True
        Me.Care.Controls.Add(Me.TableLayoutPanel14)
        Me.Care.Location = New System.Drawing.Point(4, 28)
        Me.Care.Name = "Care"
        Me.Care.Padding = New System.Windows.Forms.Padding(3)
        Me.Care.Size = New System.Drawing.Size(1052, 1208)
        Me.Care.TabIndex = 2
        Me.Care.Text = "Care"
        Me.Care.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel14.AutoScroll = True
        Me.TableLayoutPanel14.AutoSize = True
        Me.TableLayoutPanel14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel14.ColumnCount = 19
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NFood, 18, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NFood, 17, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NFood, 16, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NFood, 15, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NFood, 14, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NFood, 13, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NFood, 12, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NFood, 11, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NFood, 9, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NFood, 8, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NFood, 7, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NFood, 6, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NFood, 5, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NFood, 4, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NFood, 3, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NFood, 2, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NFood, 1, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NManourished, 18, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NManourished, 17, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NManourished, 16, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NManourished, 15, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NManourished, 14, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NManourished, 13, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NManourished, 12, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NManourished, 11, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NManourished, 9, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NManourished, 8, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NManourished, 7, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NManourished, 6, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NManourished, 5, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NManourished, 4, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NManourished, 3, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NManourished, 2, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NManourished, 1, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NewCare, 12, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NewCare, 13, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NewCare, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NewCare, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label57, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label58, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label62, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label96, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NewCare, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NewCare, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label97, 6, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NewCare, 6, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label98, 7, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label101, 8, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label111, 9, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NewCare, 11, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label112, 11, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label113, 12, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label114, 13, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label115, 14, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label116, 15, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label117, 16, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label118, 17, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label119, 18, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label120, 11, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label121, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NewCare, 15, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NewCare, 14, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NewCare, 9, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NewCare, 8, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NewCare, 7, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NewCare, 16, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NewCare, 17, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NewCare, 18, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label122, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label123, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label124, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label_14, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NewART, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NewART, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NewART, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NewART, 7, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NewART, 8, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NewART, 9, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NewART, 11, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NewART, 13, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NewART, 12, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NewART, 14, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NewART, 15, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NewART, 16, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_NewART, 17, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_NewART, 18, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NewART, 6, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NewART, 5, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_RecCare, 6, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_RecCare, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_RecCare, 3, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_RecCare, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_RecCare, 16, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_RecCare, 15, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_RecCare, 14, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_RecCare, 13, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_RecCare, 12, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_RecCare, 11, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_RecCare, 9, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_RecCare, 8, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_RecCare, 7, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_RecCare, 17, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_RecCare, 5, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_RecCare, 18, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_TBScreen, 18, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_TBScreen, 17, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_TBScreen, 16, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_TBScreen, 15, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_TBScreen, 14, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_TBScreen, 13, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_TBScreen, 12, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_TBScreen, 11, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_TBScreen, 9, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_TBScreen, 8, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_TBScreen, 7, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_TBScreen, 6, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_TBScreen, 5, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_TBScreen, 4, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_TBScreen, 3, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_TBScreen, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label125, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F50Plus_IPT, 18, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F25to49_IPT, 17, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_IPT, 16, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_IPT, 14, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_IPT, 15, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_IPT, 13, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_IPT, 12, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_IPT, 11, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_IPT, 9, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_IPT, 8, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_IPT, 7, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_IPT, 6, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_IPT, 5, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_IPT, 4, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_IPT, 3, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_IPT, 2, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NewCare, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NewART, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_RecCare, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_TBScreen, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_IPT, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label126, 10, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label127, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label128, 0, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label129, 0, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Total_NAssess, 1, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.MLT1_NAssess, 2, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M1to4_NAssess, 3, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M5to9_NAssess, 4, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M10to14_NAssess, 5, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M15to19_NAssess, 6, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M20to24_NAssess, 7, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M25to49_NAssess, 8, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.M50Plus_NAssess, 9, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.FLT1_NAssess, 11, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F1to4_NAssess, 12, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F5to9_NAssess, 13, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F10to14_NAssess, 14, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F15to19_NAssess, 15, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.F20to24_NAssess, 16, 7)
    End Sub

End Class
