Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label82.Size = New System.Drawing.Size(257, 24)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "Number Ambulatory"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label80, 2)
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(3, 72)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(257, 24)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Number Bedridden "
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(45, 527)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(344, 25)
        Me.Label92.TabIndex = 252
        Me.Label92.Text = "Total W+A+B"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label94, 3)
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Location = New System.Drawing.Point(45, 553)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(586, 25)
        Me.Label94.TabIndex = 253
        Me.Label94.Text = "Fill in the underneath box only when a cohort is 6 or 12 months"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Alternate1stlineFollowup
        '
        Me.Alternate1stlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate1stlineFollowup.Location = New System.Drawing.Point(551, 223)
        Me.Alternate1stlineFollowup.Name = "Alternate1stlineFollowup"
        Me.Alternate1stlineFollowup.Size = New System.Drawing.Size(45, 22)
        Me.Alternate1stlineFollowup.TabIndex = 6512
        Me.Alternate1stlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate2ndlineFollowup
        '
        Me.Alternate2ndlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate2ndlineFollowup.Location = New System.Drawing.Point(552, 249)
        Me.Alternate2ndlineFollowup.Name = "Alternate2ndlineFollowup"
        Me.Alternate2ndlineFollowup.Size = New System.Drawing.Size(44, 22)
        Me.Alternate2ndlineFollowup.TabIndex = 6514
        Me.Alternate2ndlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LTFfollowup
        '
        Me.LTFfollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LTFfollowup.Location = New System.Drawing.Point(552, 327)
        Me.LTFfollowup.Name = "LTFfollowup"
        Me.LTFfollowup.Size = New System.Drawing.Size(44, 22)
        Me.LTFfollowup.TabIndex = 6520
        Me.LTFfollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkingBase
        '
        Me.WorkingBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WorkingBase.Location = New System.Drawing.Point(431, 452)
        Me.WorkingBase.Name = "WorkingBase"
        Me.WorkingBase.Size = New System.Drawing.Size(44, 22)
        Me.WorkingBase.TabIndex = 6527
        Me.WorkingBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkingFollowup
        '
        Me.WorkingFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WorkingFollowup.Location = New System.Drawing.Point(552, 452)
        Me.WorkingFollowup.Name = "WorkingFollowup"
        Me.WorkingFollowup.Size = New System.Drawing.Size(44, 22)
        Me.WorkingFollowup.TabIndex = 6528
        Me.WorkingFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmbulatoryBase
        '
        Me.AmbulatoryBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AmbulatoryBase.Location = New System.Drawing.Point(431, 478)
        Me.AmbulatoryBase.Name = "AmbulatoryBase"
        Me.AmbulatoryBase.Size = New System.Drawing.Size(44, 22)
        Me.AmbulatoryBase.TabIndex = 6529
        Me.AmbulatoryBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmbulatoryFollowup
        '
        Me.AmbulatoryFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AmbulatoryFollowup.Location = New System.Drawing.Point(552, 478)
        Me.AmbulatoryFollowup.Name = "AmbulatoryFollowup"
        Me.AmbulatoryFollowup.Size = New System.Drawing.Size(44, 22)
        Me.AmbulatoryFollowup.TabIndex = 6530
        Me.AmbulatoryFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BedriddenBase
        '
        Me.BedriddenBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BedriddenBase.Location = New System.Drawing.Point(431, 504)
        Me.BedriddenBase.Name = "BedriddenBase"
        Me.BedriddenBase.Size = New System.Drawing.Size(44, 22)
        Me.BedriddenBase.TabIndex = 6531
        Me.BedriddenBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BedriddenFollowup
        '
        Me.BedriddenFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BedriddenFollowup.Location = New System.Drawing.Point(552, 504)
        Me.BedriddenFollowup.Name = "BedriddenFollowup"
        Me.BedriddenFollowup.Size = New System.Drawing.Size(44, 22)
        Me.BedriddenFollowup.TabIndex = 6532
        Me.BedriddenFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Totalbase
        '
        Me.Totalbase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Totalbase.BackColor = System.Drawing.SystemColors.Info
        Me.Totalbase.Location = New System.Drawing.Point(430, 530)
        Me.Totalbase.Name = "Totalbase"
        Me.Totalbase.ReadOnly = True
        Me.Totalbase.Size = New System.Drawing.Size(45, 22)
        Me.Totalbase.TabIndex = 6533
        Me.Totalbase.TabStop = False
        Me.Totalbase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalFollowup
        '
        Me.TotalFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFollowup.BackColor = System.Drawing.SystemColors.Info
        Me.TotalFollowup.Location = New System.Drawing.Point(552, 530)
        Me.TotalFollowup.Name = "TotalFollowup"
        Me.TotalFollowup.ReadOnly = True
        Me.TotalFollowup.Size = New System.Drawing.Size(44, 22)
        Me.TotalFollowup.TabIndex = 6534
        Me.TotalFollowup.TabStop = False
        Me.TotalFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ARVPickup
        '
        Me.ARVPickup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ARVPickup.Location = New System.Drawing.Point(552, 583)
        Me.ARVPickup.Name = "ARVPickup"
        Me.ARVPickup.Size = New System.Drawing.Size(44, 22)
        Me.ARVPickup.TabIndex = 6535
        Me.ARVPickup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(45, 579)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(344, 30)
        Me.Label70.TabIndex = 267
        Me.Label70.Text = "Number of persons who picked up ARV's each month for 6 or 12 months"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Location = New System.Drawing.Point(396, 579)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(114, 30)
        Me.Label71.TabIndex = 268
        Me.Label71.Text = "X"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NetCurrentBase
        '
        Me.NetCurrentBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetCurrentBase.BackColor = System.Drawing.SystemColors.Info
        Me.NetCurrentBase.Enabled = False
        Me.NetCurrentBase.Location = New System.Drawing.Point(431, 164)
        Me.NetCurrentBase.Name = "NetCurrentBase"
        Me.NetCurrentBase.Size = New System.Drawing.Size(44, 22)
        Me.NetCurrentBase.TabIndex = 6507
        Me.NetCurrentBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CD4Followup, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(517, 400)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(114, 26)
        Me.TableLayoutPanel1.TabIndex = 6524
        '
        'CD4Followup
        '
        Me.CD4Followup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CD4Followup.Location = New System.Drawing.Point(27, 3)
        Me.CD4Followup.Name = "CD4Followup"
        Me.CD4Followup.Size = New System.Drawing.Size(59, 22)
        Me.CD4Followup.TabIndex = 6524
        Me.CD4Followup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.CD4Base, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(396, 400)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(114, 26)
        Me.TableLayoutPanel2.TabIndex = 6523
        '
        'CD4Base
        '
        Me.CD4Base.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CD4Base.Location = New System.Drawing.Point(27, 3)
        Me.CD4Base.Name = "CD4Base"
        Me.CD4Base.Size = New System.Drawing.Size(59, 22)
        Me.CD4Base.TabIndex = 6523
        Me.CD4Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SAPR
        '
        Me.SAPR.Controls.Add(Me.LabelComments)
        Me.SAPR.Controls.Add(Me.TabControl2)
        Me.SAPR.Location = New System.Drawing.Point(4, 28)
        Me.SAPR.Name = "SAPR"
        Me.SAPR.Padding = New System.Windows.Forms.Padding(3)
        Me.SAPR.Size = New System.Drawing.Size(1477, 1260)
        Me.SAPR.TabIndex = 5
        Me.SAPR.Text = "SAPR/APR"
        Me.SAPR.UseVisualStyleBackColor = True
        '
        'LabelComments
        '
        Me.LabelComments.AutoSize = True
        Me.LabelComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComments.ForeColor = System.Drawing.Color.Red
        Me.LabelComments.Location = New System.Drawing.Point(207, 5)
        Me.LabelComments.Name = "LabelComments"
        Me.LabelComments.Size = New System.Drawing.Size(150, 20)
        Me.LabelComments.TabIndex = 25
        Me.LabelComments.Text = "Reporting Period"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.Retention)
        Me.TabControl2.Controls.Add(Me.Retention1)
        Me.TabControl2.Controls.Add(Me.Care)
        Me.TabControl2.Location = New System.Drawing.Point(-4, 3)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1060, 1240)
        Me.TabControl2.TabIndex = 24
        '
        'Retention
        '
        Me.Retention.Controls.Add(Me.Label232)
        Me.Retention.Controls.Add(Me.ComboARTMaturity)
        Me.Retention.Controls.Add(Me.TableLayoutPanel15)
        Me.Retention.Location = New System.Drawing.Point(4, 28)
        Me.Retention.Name = "Retention"
        Me.Retention.Padding = New System.Windows.Forms.Padding(3)
        Me.Retention.Size = New System.Drawing.Size(1052, 1208)
        Me.Retention.TabIndex = 5
        Me.Retention.Text = "Retention"
        Me.Retention.UseVisualStyleBackColor = True
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(8, 3)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(107, 20)
        Me.Label232.TabIndex = 3900
        Me.Label232.Text = "ART Maturity"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboARTMaturity
        '
        Me.ComboARTMaturity.DisplayMember = "1,2,3,4,5,6"
        Me.ComboARTMaturity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboARTMaturity.FormattingEnabled = True
        Me.ComboARTMaturity.Location = New System.Drawing.Point(101, 2)
        Me.ComboARTMaturity.Name = "ComboARTMaturity"
        Me.ComboARTMaturity.Size = New System.Drawing.Size(121, 24)
        Me.ComboARTMaturity.TabIndex = 2
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 14
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label229, 10, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label228, 0, 18)
        Me.TableLayoutPanel15.Controls.Add(Me.Label227, 13, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTTotal_Ret, 12, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTFTotal_Ret, 11, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTMTotal_Ret, 10, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTTotal_Ret, 8, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTFTotal_Ret, 7, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTMTotal_Ret, 6, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSTotal_Ret, 4, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSFTotal_Ret, 3, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSMTotal_Ret, 2, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTBFeed_Ret, 12, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTFBFeed_Ret, 11, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox206, 10, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTBFeed_Ret, 8, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_BFeed, 7, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox203, 6, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSBfeed_Ret, 4, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_BFeed, 3, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox196, 2, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTPreg_Ret, 12, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTFPreg_Ret, 11, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox191, 10, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTPreg_Ret, 8, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_Preg, 7, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox188, 6, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSPreg_Ret, 4, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_Preg, 3, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox181, 2, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT50Plus_Ret, 12, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF50Plus_Ret, 11, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM50Plus_Ret, 10, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT50Plus_Ret, 8, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F50Plus, 7, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M50Plus, 6, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS50Plus_Ret, 4, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F50Plus, 3, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M50Plus, 2, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT45to49_Ret, 12, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF45to49_Ret, 11, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM45to49_Ret, 10, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT45to49_Ret, 8, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F45to49, 7, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M45to49, 6, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS45to49_Ret, 4, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F45to49, 3, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M45to49, 2, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT40to44_Ret, 12, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF40to44_Ret, 11, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM40to44_Ret, 10, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT40to44_Ret, 8, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F40to44, 7, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M40to44, 6, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS40to44_Ret, 4, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F40to44, 3, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M40to44, 2, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT35to39_Ret, 12, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF35to39_Ret, 11, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM35to39_Ret, 10, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT35to39_Ret, 8, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F35to39, 7, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M35to39, 6, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS35to39_Ret, 4, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F35to39, 3, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M35to39, 2, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT30to34_Ret, 12, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF30to34_Ret, 11, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM30to34_Ret, 10, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT30to34_Ret, 8, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F30to34, 7, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M30to34, 6, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS30to34_Ret, 4, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F30to34, 3, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M30to34, 2, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT25to29_Ret, 12, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT25to29_Ret, 8, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F25to29, 7, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M25to29, 6, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS25to29_Ret, 4, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F25to29, 3, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M25to29, 2, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT20to24_Ret, 12, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT20to24_Ret, 8, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F20to24, 7, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M20to24, 6, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS20to24_Ret, 4, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F20to24, 3, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M20to24, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT15to19_Ret, 12, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT15to19_Ret, 8, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F15to19, 7, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M15to19, 6, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS15to19_Ret, 4, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F15to19, 3, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M15to19, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT10to14_Ret, 12, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT10to14_Ret, 8, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F10to14, 7, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M10to14, 6, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS10to14_Ret, 4, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F10to14, 3, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M10to14, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT5to9_Ret, 12, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF5to9_Ret, 11, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM5to9_Ret, 10, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT5to9_Ret, 8, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F5to9, 7, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M5to9, 6, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS5to9_Ret, 4, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F5to9, 3, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M5to9, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.TVT1to4_Ret, 12, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RVT1to4_Ret, 8, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_F1to4, 7, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_M1to4, 6, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RVS1to4_Ret, 4, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_F1to4, 3, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_M1to4, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTLT1_Ret, 12, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTFLT1_Ret, 11, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTMLT1_Ret, 10, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RVTLT1_Ret, 8, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_FLT1, 7, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Den_MLT1, 6, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RVSLT1_Ret, 4, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_FLT1, 3, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Num_MLT1, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label230, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label233, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label234, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label235, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label236, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Label237, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label238, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label239, 0, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Label240, 0, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Label241, 0, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label242, 0, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label243, 0, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Label244, 0, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Label245, 0, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Label246, 0, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Label247, 0, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.Label250, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label251, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label252, 3, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label255, 6, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label256, 7, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label257, 10, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label258, 11, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label259, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label260, 6, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label261, 5, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label262, 4, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label264, 8, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label265, 12, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label268, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label270, 6, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label271, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label272, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM25to29_Ret, 10, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF25to29_Ret, 11, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM20to24_Ret, 10, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF20to24_Ret, 11, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM15to19_Ret, 10, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF15to19_Ret, 11, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM10to14_Ret, 10, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF10to14_Ret, 11, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTM1to4_Ret, 10, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.TVTF1to4_Ret, 11, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label269, 9, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label231, 10, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(4, 28)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 19
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(889, 620)
        Me.TableLayoutPanel15.TabIndex = 1
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label229, 3)
        Me.Label229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label229.Location = New System.Drawing.Point(634, 133)
        Me.Label229.Margin = New System.Windows.Forms.Padding(0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(242, 10)
        Me.Label229.TabIndex = 2
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label228, 14)
        Me.Label228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label228.Location = New System.Drawing.Point(1, 609)
        Me.Label228.Margin = New System.Windows.Forms.Padding(0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(888, 20)
        Me.Label228.TabIndex = 2
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label227.Location = New System.Drawing.Point(877, 1)
        Me.Label227.Margin = New System.Windows.Forms.Padding(0)
        Me.Label227.Name = "Label227"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label227, 18)
        Me.Label227.Size = New System.Drawing.Size(12, 607)
        Me.Label227.TabIndex = 2
        '
        'TVTTotal_Ret
        '
        Me.TVTTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTTotal_Ret.Enabled = False
        Me.TVTTotal_Ret.Location = New System.Drawing.Point(809, 582)
        Me.TVTTotal_Ret.MaxLength = 20
        Me.TVTTotal_Ret.Name = "TVTTotal_Ret"
        Me.TVTTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTTotal_Ret.TabIndex = 4130
        Me.TVTTotal_Ret.TabStop = False
        Me.TVTTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTFTotal_Ret
        '
        Me.TVTFTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTFTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTFTotal_Ret.Enabled = False
        Me.TVTFTotal_Ret.Location = New System.Drawing.Point(728, 582)
        Me.TVTFTotal_Ret.MaxLength = 20
        Me.TVTFTotal_Ret.Name = "TVTFTotal_Ret"
        Me.TVTFTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTFTotal_Ret.TabIndex = 4129
        Me.TVTFTotal_Ret.TabStop = False
        Me.TVTFTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTMTotal_Ret
        '
        Me.TVTMTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTMTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTMTotal_Ret.Enabled = False
        Me.TVTMTotal_Ret.Location = New System.Drawing.Point(647, 582)
        Me.TVTMTotal_Ret.MaxLength = 20
        Me.TVTMTotal_Ret.Name = "TVTMTotal_Ret"
        Me.TVTMTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTMTotal_Ret.TabIndex = 4128
        Me.TVTMTotal_Ret.TabStop = False
        Me.TVTMTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVTTotal_Ret
        '
        Me.RVTTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTTotal_Ret.Enabled = False
        Me.RVTTotal_Ret.Location = New System.Drawing.Point(553, 582)
        Me.RVTTotal_Ret.MaxLength = 20
        Me.RVTTotal_Ret.Name = "RVTTotal_Ret"
        Me.RVTTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTTotal_Ret.TabIndex = 4127
        Me.RVTTotal_Ret.TabStop = False
        Me.RVTTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTFTotal_Ret
        '
        Me.RVTFTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTFTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTFTotal_Ret.Enabled = False
        Me.RVTFTotal_Ret.Location = New System.Drawing.Point(472, 582)
        Me.RVTFTotal_Ret.MaxLength = 20
        Me.RVTFTotal_Ret.Name = "RVTFTotal_Ret"
        Me.RVTFTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTFTotal_Ret.TabIndex = 4126
        Me.RVTFTotal_Ret.TabStop = False
        Me.RVTFTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTMTotal_Ret
        '
        Me.RVTMTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTMTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTMTotal_Ret.Enabled = False
        Me.RVTMTotal_Ret.Location = New System.Drawing.Point(391, 582)
        Me.RVTMTotal_Ret.MaxLength = 20
        Me.RVTMTotal_Ret.Name = "RVTMTotal_Ret"
        Me.RVTMTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTMTotal_Ret.TabIndex = 4125
        Me.RVTMTotal_Ret.TabStop = False
        Me.RVTMTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSTotal_Ret
        '
        Me.RVSTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSTotal_Ret.Enabled = False
        Me.RVSTotal_Ret.Location = New System.Drawing.Point(297, 582)
        Me.RVSTotal_Ret.MaxLength = 20
        Me.RVSTotal_Ret.Name = "RVSTotal_Ret"
        Me.RVSTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSTotal_Ret.TabIndex = 4120
        Me.RVSTotal_Ret.TabStop = False
        Me.RVSTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFTotal_Ret
        '
        Me.RVSFTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSFTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSFTotal_Ret.Enabled = False
        Me.RVSFTotal_Ret.Location = New System.Drawing.Point(216, 582)
        Me.RVSFTotal_Ret.MaxLength = 20
        Me.RVSFTotal_Ret.Name = "RVSFTotal_Ret"
        Me.RVSFTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSFTotal_Ret.TabIndex = 4119
        Me.RVSFTotal_Ret.TabStop = False
        Me.RVSFTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSMTotal_Ret
        '
        Me.RVSMTotal_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSMTotal_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSMTotal_Ret.Enabled = False
        Me.RVSMTotal_Ret.Location = New System.Drawing.Point(135, 582)
        Me.RVSMTotal_Ret.MaxLength = 20
        Me.RVSMTotal_Ret.Name = "RVSMTotal_Ret"
        Me.RVSMTotal_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSMTotal_Ret.TabIndex = 4118
        Me.RVSMTotal_Ret.TabStop = False
        Me.RVSMTotal_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTBFeed_Ret
        '
        Me.TVTBFeed_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTBFeed_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTBFeed_Ret.Enabled = False
        Me.TVTBFeed_Ret.Location = New System.Drawing.Point(809, 551)
        Me.TVTBFeed_Ret.MaxLength = 20
        Me.TVTBFeed_Ret.Name = "TVTBFeed_Ret"
        Me.TVTBFeed_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTBFeed_Ret.TabIndex = 4115
        Me.TVTBFeed_Ret.TabStop = False
        Me.TVTBFeed_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTFBFeed_Ret
        '
        Me.TVTFBFeed_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTFBFeed_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTFBFeed_Ret.Enabled = False
        Me.TVTFBFeed_Ret.Location = New System.Drawing.Point(728, 551)
        Me.TVTFBFeed_Ret.MaxLength = 20
        Me.TVTFBFeed_Ret.Name = "TVTFBFeed_Ret"
        Me.TVTFBFeed_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTFBFeed_Ret.TabIndex = 10104
        Me.TVTFBFeed_Ret.TabStop = False
        Me.TVTFBFeed_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox206
        '
        Me.TextBox206.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox206.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox206.Enabled = False
        Me.TextBox206.Location = New System.Drawing.Point(647, 551)
        Me.TextBox206.MaxLength = 20
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(54, 22)
        Me.TextBox206.TabIndex = 4113
        Me.TextBox206.TabStop = False
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox206.Visible = False
        '
        'RVTBFeed_Ret
        '
        Me.RVTBFeed_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTBFeed_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTBFeed_Ret.Enabled = False
        Me.RVTBFeed_Ret.Location = New System.Drawing.Point(553, 551)
        Me.RVTBFeed_Ret.MaxLength = 20
        Me.RVTBFeed_Ret.Name = "RVTBFeed_Ret"
        Me.RVTBFeed_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTBFeed_Ret.TabIndex = 4112
        Me.RVTBFeed_Ret.TabStop = False
        Me.RVTBFeed_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_BFeed
        '
        Me.Den_BFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_BFeed.Location = New System.Drawing.Point(472, 551)
        Me.Den_BFeed.MaxLength = 20
        Me.Den_BFeed.Name = "Den_BFeed"
        Me.Den_BFeed.Size = New System.Drawing.Size(54, 22)
        Me.Den_BFeed.TabIndex = 9572
        Me.Den_BFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox203.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox203.Enabled = False
        Me.TextBox203.Location = New System.Drawing.Point(391, 551)
        Me.TextBox203.MaxLength = 20
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(54, 22)
        Me.TextBox203.TabIndex = 4110
        Me.TextBox203.TabStop = False
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox203.Visible = False
        '
        'RVSBfeed_Ret
        '
        Me.RVSBfeed_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSBfeed_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSBfeed_Ret.Enabled = False
        Me.RVSBfeed_Ret.Location = New System.Drawing.Point(297, 551)
        Me.RVSBfeed_Ret.MaxLength = 20
        Me.RVSBfeed_Ret.Name = "RVSBfeed_Ret"
        Me.RVSBfeed_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSBfeed_Ret.TabIndex = 4105
        Me.RVSBfeed_Ret.TabStop = False
        Me.RVSBfeed_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_BFeed
        '
        Me.Num_BFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_BFeed.Location = New System.Drawing.Point(216, 551)
        Me.Num_BFeed.MaxLength = 20
        Me.Num_BFeed.Name = "Num_BFeed"
        Me.Num_BFeed.Size = New System.Drawing.Size(54, 22)
        Me.Num_BFeed.TabIndex = 9571
        Me.Num_BFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox196.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox196.Enabled = False
        Me.TextBox196.Location = New System.Drawing.Point(135, 551)
        Me.TextBox196.MaxLength = 20
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(54, 22)
        Me.TextBox196.TabIndex = 4103
        Me.TextBox196.TabStop = False
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox196.Visible = False
        '
        'TVTPreg_Ret
        '
        Me.TVTPreg_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTPreg_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTPreg_Ret.Enabled = False
        Me.TVTPreg_Ret.Location = New System.Drawing.Point(809, 520)
        Me.TVTPreg_Ret.MaxLength = 20
        Me.TVTPreg_Ret.Name = "TVTPreg_Ret"
        Me.TVTPreg_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTPreg_Ret.TabIndex = 4100
        Me.TVTPreg_Ret.TabStop = False
        Me.TVTPreg_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTFPreg_Ret
        '
        Me.TVTFPreg_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTFPreg_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTFPreg_Ret.Enabled = False
        Me.TVTFPreg_Ret.Location = New System.Drawing.Point(728, 520)
        Me.TVTFPreg_Ret.MaxLength = 20
        Me.TVTFPreg_Ret.Name = "TVTFPreg_Ret"
        Me.TVTFPreg_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTFPreg_Ret.TabIndex = 10100
        Me.TVTFPreg_Ret.TabStop = False
        Me.TVTFPreg_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox191
        '
        Me.TextBox191.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox191.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox191.Enabled = False
        Me.TextBox191.Location = New System.Drawing.Point(647, 520)
        Me.TextBox191.MaxLength = 20
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(54, 22)
        Me.TextBox191.TabIndex = 4098
        Me.TextBox191.TabStop = False
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox191.Visible = False
        '
        'RVTPreg_Ret
        '
        Me.RVTPreg_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTPreg_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVTPreg_Ret.Enabled = False
        Me.RVTPreg_Ret.Location = New System.Drawing.Point(553, 520)
        Me.RVTPreg_Ret.MaxLength = 20
        Me.RVTPreg_Ret.Name = "RVTPreg_Ret"
        Me.RVTPreg_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVTPreg_Ret.TabIndex = 4097
        Me.RVTPreg_Ret.TabStop = False
        Me.RVTPreg_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_Preg
        '
        Me.Den_Preg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_Preg.Location = New System.Drawing.Point(472, 520)
        Me.Den_Preg.MaxLength = 20
        Me.Den_Preg.Name = "Den_Preg"
        Me.Den_Preg.Size = New System.Drawing.Size(54, 22)
        Me.Den_Preg.TabIndex = 9570
        Me.Den_Preg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188
        '
        Me.TextBox188.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox188.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox188.Enabled = False
        Me.TextBox188.Location = New System.Drawing.Point(391, 520)
        Me.TextBox188.MaxLength = 20
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(54, 22)
        Me.TextBox188.TabIndex = 4095
        Me.TextBox188.TabStop = False
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox188.Visible = False
        '
        'RVSPreg_Ret
        '
        Me.RVSPreg_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSPreg_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVSPreg_Ret.Enabled = False
        Me.RVSPreg_Ret.Location = New System.Drawing.Point(297, 520)
        Me.RVSPreg_Ret.MaxLength = 20
        Me.RVSPreg_Ret.Name = "RVSPreg_Ret"
        Me.RVSPreg_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVSPreg_Ret.TabIndex = 4090
        Me.RVSPreg_Ret.TabStop = False
        Me.RVSPreg_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_Preg
        '
        Me.Num_Preg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_Preg.Location = New System.Drawing.Point(216, 520)
        Me.Num_Preg.MaxLength = 20
        Me.Num_Preg.Name = "Num_Preg"
        Me.Num_Preg.Size = New System.Drawing.Size(54, 22)
        Me.Num_Preg.TabIndex = 9569
        Me.Num_Preg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        Me.TextBox181.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox181.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox181.Enabled = False
        Me.TextBox181.Location = New System.Drawing.Point(135, 520)
        Me.TextBox181.MaxLength = 20
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(54, 22)
        Me.TextBox181.TabIndex = 10097
        Me.TextBox181.TabStop = False
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox181.Visible = False
        '
        'TVT50Plus_Ret
        '
        Me.TVT50Plus_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT50Plus_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT50Plus_Ret.Enabled = False
        Me.TVT50Plus_Ret.Location = New System.Drawing.Point(809, 489)
        Me.TVT50Plus_Ret.MaxLength = 20
        Me.TVT50Plus_Ret.Name = "TVT50Plus_Ret"
        Me.TVT50Plus_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT50Plus_Ret.TabIndex = 4085
        Me.TVT50Plus_Ret.TabStop = False
        Me.TVT50Plus_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF50Plus_Ret
        '
        Me.TVTF50Plus_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF50Plus_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF50Plus_Ret.Enabled = False
        Me.TVTF50Plus_Ret.Location = New System.Drawing.Point(728, 489)
        Me.TVTF50Plus_Ret.MaxLength = 20
        Me.TVTF50Plus_Ret.Name = "TVTF50Plus_Ret"
        Me.TVTF50Plus_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF50Plus_Ret.TabIndex = 10096
        Me.TVTF50Plus_Ret.TabStop = False
        Me.TVTF50Plus_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM50Plus_Ret
        '
        Me.TVTM50Plus_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM50Plus_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM50Plus_Ret.Enabled = False
        Me.TVTM50Plus_Ret.Location = New System.Drawing.Point(647, 489)
        Me.TVTM50Plus_Ret.MaxLength = 20
        Me.TVTM50Plus_Ret.Name = "TVTM50Plus_Ret"
        Me.TVTM50Plus_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM50Plus_Ret.TabIndex = 10095
        Me.TVTM50Plus_Ret.TabStop = False
        Me.TVTM50Plus_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT50Plus_Ret
        '
        Me.RVT50Plus_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT50Plus_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT50Plus_Ret.Enabled = False
        Me.RVT50Plus_Ret.Location = New System.Drawing.Point(553, 489)
        Me.RVT50Plus_Ret.MaxLength = 20
        Me.RVT50Plus_Ret.Name = "RVT50Plus_Ret"
        Me.RVT50Plus_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT50Plus_Ret.TabIndex = 4082
        Me.RVT50Plus_Ret.TabStop = False
        Me.RVT50Plus_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F50Plus
        '
        Me.Den_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F50Plus.Location = New System.Drawing.Point(472, 489)
        Me.Den_F50Plus.MaxLength = 20
        Me.Den_F50Plus.Name = "Den_F50Plus"
        Me.Den_F50Plus.Size = New System.Drawing.Size(54, 22)
        Me.Den_F50Plus.TabIndex = 9568
        Me.Den_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M50Plus
        '
        Me.Den_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M50Plus.Location = New System.Drawing.Point(391, 489)
        Me.Den_M50Plus.MaxLength = 20
        Me.Den_M50Plus.Name = "Den_M50Plus"
        Me.Den_M50Plus.Size = New System.Drawing.Size(54, 22)
        Me.Den_M50Plus.TabIndex = 9567
        Me.Den_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS50Plus_Ret
        '
        Me.RVS50Plus_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS50Plus_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS50Plus_Ret.Enabled = False
        Me.RVS50Plus_Ret.Location = New System.Drawing.Point(297, 489)
        Me.RVS50Plus_Ret.MaxLength = 20
        Me.RVS50Plus_Ret.Name = "RVS50Plus_Ret"
        Me.RVS50Plus_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS50Plus_Ret.TabIndex = 4075
        Me.RVS50Plus_Ret.TabStop = False
        Me.RVS50Plus_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_F50Plus
        '
        Me.Num_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_F50Plus.Location = New System.Drawing.Point(216, 489)
        Me.Num_F50Plus.MaxLength = 20
        Me.Num_F50Plus.Name = "Num_F50Plus"
        Me.Num_F50Plus.Size = New System.Drawing.Size(54, 22)
        Me.Num_F50Plus.TabIndex = 9566
        Me.Num_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num_M50Plus
        '
        Me.Num_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M50Plus.Location = New System.Drawing.Point(135, 489)
        Me.Num_M50Plus.MaxLength = 20
        Me.Num_M50Plus.Name = "Num_M50Plus"
        Me.Num_M50Plus.Size = New System.Drawing.Size(54, 22)
        Me.Num_M50Plus.TabIndex = 9565
        Me.Num_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT45to49_Ret
        '
        Me.TVT45to49_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVT45to49_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVT45to49_Ret.Enabled = False
        Me.TVT45to49_Ret.Location = New System.Drawing.Point(809, 458)
        Me.TVT45to49_Ret.MaxLength = 20
        Me.TVT45to49_Ret.Name = "TVT45to49_Ret"
        Me.TVT45to49_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVT45to49_Ret.TabIndex = 4070
        Me.TVT45to49_Ret.TabStop = False
        Me.TVT45to49_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTF45to49_Ret
        '
        Me.TVTF45to49_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF45to49_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTF45to49_Ret.Enabled = False
        Me.TVTF45to49_Ret.Location = New System.Drawing.Point(728, 458)
        Me.TVTF45to49_Ret.MaxLength = 20
        Me.TVTF45to49_Ret.Name = "TVTF45to49_Ret"
        Me.TVTF45to49_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTF45to49_Ret.TabIndex = 10088
        Me.TVTF45to49_Ret.TabStop = False
        Me.TVTF45to49_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TVTM45to49_Ret
        '
        Me.TVTM45to49_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM45to49_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.TVTM45to49_Ret.Enabled = False
        Me.TVTM45to49_Ret.Location = New System.Drawing.Point(647, 458)
        Me.TVTM45to49_Ret.MaxLength = 20
        Me.TVTM45to49_Ret.Name = "TVTM45to49_Ret"
        Me.TVTM45to49_Ret.Size = New System.Drawing.Size(54, 22)
        Me.TVTM45to49_Ret.TabIndex = 10087
        Me.TVTM45to49_Ret.TabStop = False
        Me.TVTM45to49_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RVT45to49_Ret
        '
        Me.RVT45to49_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVT45to49_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVT45to49_Ret.Enabled = False
        Me.RVT45to49_Ret.Location = New System.Drawing.Point(553, 458)
        Me.RVT45to49_Ret.MaxLength = 20
        Me.RVT45to49_Ret.Name = "RVT45to49_Ret"
        Me.RVT45to49_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVT45to49_Ret.TabIndex = 4067
        Me.RVT45to49_Ret.TabStop = False
        Me.RVT45to49_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_F45to49
        '
        Me.Den_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_F45to49.Location = New System.Drawing.Point(472, 458)
        Me.Den_F45to49.MaxLength = 20
        Me.Den_F45to49.Name = "Den_F45to49"
        Me.Den_F45to49.Size = New System.Drawing.Size(54, 22)
        Me.Den_F45to49.TabIndex = 9564
        Me.Den_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Den_M45to49
        '
        Me.Den_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Den_M45to49.Location = New System.Drawing.Point(391, 458)
        Me.Den_M45to49.MaxLength = 20
        Me.Den_M45to49.Name = "Den_M45to49"
        Me.Den_M45to49.Size = New System.Drawing.Size(54, 22)
        Me.Den_M45to49.TabIndex = 9563
        Me.Den_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS45to49_Ret
        '
        Me.RVS45to49_Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVS45to49_Ret.BackColor = System.Drawing.SystemColors.Info
        Me.RVS45to49_Ret.Enabled = False
        Me.RVS45to49_Ret.Location = New System.Drawing.Point(297, 458)
        Me.RVS45to49_Ret.MaxLength = 20
        Me.RVS45to49_Ret.Name = "RVS45to49_Ret"
        Me.RVS45to49_Ret.Size = New System.Drawing.Size(54, 22)
        Me.RVS45to49_Ret.TabIndex = 100831
        Me.RVS45to49_Ret.TabStop = False
        Me.RVS45to49_Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
