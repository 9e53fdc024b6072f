Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.PhysicalVio_M15to19 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M20to24 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M25to29 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M30to34 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M35to39 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M40to44 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_M45to49 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_MG50 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_FU10 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F10to14 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F15to19 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F20to24 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F25to29 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F30to34 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F35to39 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F40to44 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_F45to49 = New System.Windows.Forms.TextBox()
        Me.PhysicalVio_FG50 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ANC2Total_U10 = New System.Windows.Forms.TextBox()
        Me.ANC2Total_10to14 = New System.Windows.Forms.TextBox()
        Me.ANC2Total_15to19 = New System.Windows.Forms.TextBox()
        Me.ANC2Total_20to24 = New System.Windows.Forms.TextBox()
        Me.ANC2Total_25to29 = New System.Windows.Forms.TextBox()
        Me.ANC2Total_30to34 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PEPService_Total = New System.Windows.Forms.TextBox()
        Me.Physical_Total = New System.Windows.Forms.TextBox()
        Me.Sexual_Total = New System.Windows.Forms.TextBox()
        Me.Numerator = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Quarter.SuspendLayout()
        Me.tableLayoutPanelGBV.SuspendLayout()
        Me.Annual.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label92)
        Me.Panel3.Controls.Add(Me.Label93)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.Label95)
        Me.Panel3.Controls.Add(Me.Label96)
        Me.Panel3.Controls.Add(Me.cmdCTC2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Location = New System.Drawing.Point(14, 3)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1149, 102)
        Me.Panel3.TabIndex = 3910
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(1198, 59)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 17)
        Me.Label92.TabIndex = 429
        Me.Label92.Text = "30-34"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(1269, 59)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(50, 17)
        Me.Label93.TabIndex = 430
        Me.Label93.Text = "35-39"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(1340, 59)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(50, 17)
        Me.Label94.TabIndex = 431
        Me.Label94.Text = "40-44"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(1411, 59)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(50, 17)
        Me.Label95.TabIndex = 432
        Me.Label95.Text = "45-49"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(1490, 59)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(35, 17)
        Me.Label96.TabIndex = 433
        Me.Label96.Text = "50+"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCTC2
        '
        Me.cmdCTC2.Location = New System.Drawing.Point(1160, 39)
        Me.cmdCTC2.Name = "cmdCTC2"
        Me.cmdCTC2.Size = New System.Drawing.Size(75, 48)
        Me.cmdCTC2.TabIndex = 33
        Me.cmdCTC2.Text = "CTC2 DB"
        Me.cmdCTC2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, -2)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 98)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistrictID.Location = New System.Drawing.Point(248, 69)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(39, 17)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegionID.Location = New System.Drawing.Point(248, 34)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(39, 17)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 57)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(160, 26)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(87, 22)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 60)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "District"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 22)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 20)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Region"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(339, 39)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 20)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Facility"
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(409, 36)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 28
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(739, 1)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(213, 95)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(112, 26)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2016", "2015", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(84, 55)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(113, 26)
        Me.ComboYear.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(23, 60)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 20)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Year"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 26)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 20)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Quarter"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(644, 42)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 32
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1212, 650)
        Me.SplitContainer1.SplitterDistance = 80
        Me.SplitContainer1.TabIndex = 3911
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Annual)
        Me.TabControl1.Controls.Add(Me.Quarter)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1212, 566)
        Me.TabControl1.TabIndex = 0
        '
        'Quarter
        '
        Me.Quarter.AutoScroll = True
        Me.Quarter.Controls.Add(Me.tableLayoutPanelGBV)
        Me.Quarter.Location = New System.Drawing.Point(4, 25)
        Me.Quarter.Name = "Quarter"
        Me.Quarter.Padding = New System.Windows.Forms.Padding(3)
        Me.Quarter.Size = New System.Drawing.Size(1204, 537)
        Me.Quarter.TabIndex = 0
        Me.Quarter.UseVisualStyleBackColor = True
        '
        'tableLayoutPanelGBV
        '
        Me.tableLayoutPanelGBV.AutoScroll = True
        Me.tableLayoutPanelGBV.AutoSize = True
        Me.tableLayoutPanelGBV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tableLayoutPanelGBV.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tableLayoutPanelGBV.ColumnCount = 21
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 500.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tableLayoutPanelGBV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label99, 1, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label90, 14, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label104, 20, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label103, 19, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label100, 18, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label91, 15, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label101, 17, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label89, 13, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label102, 16, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label88, 12, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label87, 11, 16)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_PEP_ELIGIBLE_MLT10, 1, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label12, 0, 17)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FGT50, 20, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F45to49, 19, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F40to44, 18, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F35to39, 17, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_PE_HTS_POS_ENROLLED_M45to49, 9, 29)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F30to34, 16, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29, 15, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24, 14, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19, 13, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14, 12, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10, 11, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50, 10, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49, 9, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44, 8, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39, 7, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34, 6, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29, 5, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24, 4, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label97, 1, 15)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19, 3, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14, 2, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10, 1, 14)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_FGT50, 20, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F45to49, 19, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F40to44, 18, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F35to39, 17, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F30to34, 16, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F25to29, 15, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F20to24, 14, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F15to19, 13, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_F10to14, 12, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_FLT10, 11, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_MGT50, 10, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M45to49, 9, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M40to44, 8, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M35to39, 7, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M30to34, 6, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M25to29, 5, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M20to24, 4, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M15to19, 3, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_M10to14, 2, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_HTS_POS_MLT10, 1, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label13, 0, 13)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M20to24, 4, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M15to19, 3, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_M10to14, 2, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_STI_SERVICES_MLT10, 1, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_FGT50, 20, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F45to49, 19, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F40to44, 18, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F35to39, 17, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F30to34, 16, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F25to29, 15, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F20to24, 14, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F15to19, 13, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_F10to14, 12, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_FLT10, 11, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_MGT50, 10, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M45to49, 9, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M40to44, 8, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M35to39, 7, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M30to34, 6, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M25to29, 5, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M20to24, 4, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M15to19, 3, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_M10to14, 2, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_COUNSELING_MLT10, 1, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_FGT50, 20, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F45to49, 19, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F40to44, 18, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F35to39, 17, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F30to34, 16, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F25to29, 15, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F20to24, 14, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F15to19, 13, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_F10to14, 12, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_FLT10, 11, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_MGT50, 10, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M45to49, 9, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M40to44, 8, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M35to39, 7, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M30to34, 6, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M25to29, 5, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M20to24, 4, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M15to19, 3, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_M10to14, 2, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_CLINICAL_EXAM_MLT10, 1, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50, 20, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49, 19, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44, 18, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39, 17, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34, 16, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29, 15, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24, 14, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19, 13, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14, 12, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10, 11, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50, 10, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49, 9, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44, 8, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39, 7, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34, 6, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29, 5, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24, 4, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19, 3, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14, 2, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10, 1, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_FGT50, 20, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F45to49, 19, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F40to44, 18, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F35to39, 17, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F30to34, 16, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F25to29, 15, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F20to24, 14, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F15to19, 13, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_F10to14, 12, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_FLT10, 11, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_MGT50, 10, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M45to49, 9, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M40to44, 8, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M35to39, 7, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M30to34, 6, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M25to29, 5, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M20to24, 4, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M15to19, 3, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_M10to14, 2, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_SV_RAPE_VISLT72_MLT10, 1, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50, 20, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49, 19, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44, 18, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39, 17, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34, 16, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29, 15, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24, 14, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19, 13, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14, 12, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10, 11, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50, 10, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49, 9, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44, 8, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39, 7, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34, 6, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29, 5, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24, 4, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19, 3, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14, 2, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10, 1, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50, 20, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49, 19, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44, 18, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39, 17, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34, 16, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29, 15, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24, 14, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19, 13, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14, 12, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10, 11, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50, 10, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49, 9, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44, 8, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39, 7, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34, 6, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29, 5, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24, 4, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19, 3, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14, 2, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10, 1, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_FGT50, 20, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F45to49, 19, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F40to44, 18, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F35to39, 17, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F30to34, 16, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F25to29, 15, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F20to24, 14, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F15to19, 13, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_F10to14, 12, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_FLT10, 11, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_MGT50, 10, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M45to49, 9, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M40to44, 8, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M35to39, 7, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M30to34, 6, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M25to29, 5, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M20to24, 4, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M15to19, 3, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_M10to14, 2, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_REF_TO_COMMUNITY_MLT10, 1, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50, 20, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49, 19, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44, 18, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39, 17, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34, 16, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29, 15, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24, 14, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19, 13, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14, 12, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10, 11, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50, 10, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49, 9, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44, 8, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39, 7, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34, 6, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29, 5, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24, 4, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19, 3, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14, 2, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10, 1, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_FGT50, 20, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F45to49, 19, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F40to44, 18, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F35to39, 17, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F30to34, 16, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F25to29, 15, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F20to24, 14, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F15to19, 13, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_F10to14, 12, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_FLT10, 11, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_MGT50, 10, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M45to49, 9, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M40to44, 8, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M35to39, 7, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M30to34, 6, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M25to29, 5, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M20to24, 4, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M15to19, 3, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.GBV_TOTAL_CASES_M10to14, 2, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.label36, 10, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.label35, 9, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.label34, 8, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.label33, 0, 0)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label28, 0, 2)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label30, 0, 11)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label31, 0, 10)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label32, 0, 9)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label37, 0, 8)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label38, 0, 7)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label39, 0, 6)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label40, 0, 5)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label41, 0, 4)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label42, 0, 3)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label43, 1, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label44, 2, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label45, 4, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label46, 3, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label47, 5, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label48, 6, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label49, 0, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label50, 7, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label52, 11, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label53, 12, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label54, 13, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label55, 14, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label56, 15, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label57, 16, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label58, 17, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label59, 18, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label60, 19, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label61, 20, 1)
        Me.tableLayoutPanelGBV.Controls.Add(Me.Label62, 0, 12)
    End Sub
End Class
