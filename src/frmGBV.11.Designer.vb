Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(50, 32)
        Me.Label83.TabIndex = 417
        Me.Label83.Text = "15-19"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(583, 529)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(50, 32)
        Me.Label81.TabIndex = 415
        Me.Label81.Text = "10-14"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Annual
        '
        Me.Annual.AutoScroll = True
        Me.Annual.Controls.Add(Me.TableLayoutPanel1)
        Me.Annual.Location = New System.Drawing.Point(4, 25)
        Me.Annual.Name = "Annual"
        Me.Annual.Padding = New System.Windows.Forms.Padding(3)
        Me.Annual.Size = New System.Drawing.Size(1204, 537)
        Me.Annual.TabIndex = 1
        Me.Annual.Text = "GBV"
        Me.Annual.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 13
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_MTotal, 12, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M35to39, 8, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M30to34, 7, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_FTotal, 12, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F35to39, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F30to34, 7, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F15to19, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F10to14, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label218, 12, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label196, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label199, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label200, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label201, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label202, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label203, 7, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label204, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label205, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label206, 10, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label207, 11, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_FU10, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F20to24, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M20to24, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F25to29, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M25to29, 6, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label194, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label177, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label225, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label253, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F40to44, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_FG50, 11, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_F45to49, 10, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M40to44, 9, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M45to49, 10, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_MG50, 11, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_MU10, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M10to14, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.SexualVio_M15to19, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_MU10, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M10to14, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M15to19, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M20to24, 5, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M25to29, 6, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M30to34, 7, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M35to39, 8, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M40to44, 9, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_M45to49, 10, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_MG50, 11, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_MTotal, 12, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_FTotal, 12, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_MTotal, 12, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_FTotal, 12, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_FU10, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F10to14, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F15to19, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F20to24, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F25to29, 6, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F30to34, 7, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F35to39, 8, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F40to44, 9, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_F45to49, 10, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_FG50, 11, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_MU10, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M10to14, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M15to19, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M20to24, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M25to29, 6, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M30to34, 7, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M35to39, 8, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M40to44, 9, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_M45to49, 10, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_MG50, 11, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_FU10, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F10to14, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F15to19, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F20to24, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F25to29, 6, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F30to34, 7, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F35to39, 8, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F40to44, 9, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_F45to49, 10, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.PhysicalVio_FG50, 11, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label216, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label215, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_U10, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_10to14, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_15to19, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_20to24, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_25to29, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.ANC2Total_30to34, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.PEPService_Total, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Physical_Total, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Sexual_Total, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Numerator, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 1, 3)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 7)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 19
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1076, 775)
        Me.TableLayoutPanel1.TabIndex = 3909
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 11)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(295, 737)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(776, 37)
        Me.Label5.TabIndex = 3889
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(224, 344)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 50)
        Me.Label22.TabIndex = 3888
        Me.Label22.Text = "Unknown"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label23, 11)
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(295, 217)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(776, 50)
        Me.Label23.TabIndex = 3889
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label24, 11)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(295, 179)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(776, 37)
        Me.Label24.TabIndex = 3890
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label25, 12)
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(224, 268)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(847, 37)
        Me.Label25.TabIndex = 3891
        Me.Label25.Text = "Disaggregated by Violence Service Type / Age / Sex"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(1, 128)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(218, 50)
        Me.Label17.TabIndex = 3891
        Me.Label17.Text = "Auto-Calculate"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 217)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 50)
        Me.Label1.TabIndex = 3883
        Me.Label1.Text = "Physical and / or Emotional Violence"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label15, 11)
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(295, 90)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(776, 37)
        Me.Label15.TabIndex = 3883
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 179)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 37)
        Me.Label2.TabIndex = 3884
        Me.Label2.Text = "Sexual Violence"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 90)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 37)
        Me.Label3.TabIndex = 3885
        Me.Label3.Text = "Numerator"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label21, 13)
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(1, 306)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1074, 37)
        Me.Label21.TabIndex = 3887
        Me.Label21.Text = "Sexual Violence"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SexualVio_MTotal
        '
        Me.SexualVio_MTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.SexualVio_MTotal.Enabled = False
        Me.SexualVio_MTotal.Location = New System.Drawing.Point(1007, 438)
        Me.SexualVio_MTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_MTotal.MaxLength = 20
        Me.SexualVio_MTotal.Name = "SexualVio_MTotal"
        Me.SexualVio_MTotal.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_MTotal.TabIndex = 3932
        Me.SexualVio_MTotal.TabStop = False
        Me.SexualVio_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(1, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 50)
        Me.Label4.TabIndex = 3886
        Me.Label4.Text = "Auto-Calculate"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SexualVio_M35to39
        '
        Me.SexualVio_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M35to39.Location = New System.Drawing.Point(721, 438)
        Me.SexualVio_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M35to39.MaxLength = 20
        Me.SexualVio_M35to39.Name = "SexualVio_M35to39"
        Me.SexualVio_M35to39.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M35to39.TabIndex = 17
        Me.SexualVio_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M30to34
        '
        Me.SexualVio_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M30to34.Location = New System.Drawing.Point(650, 438)
        Me.SexualVio_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M30to34.MaxLength = 20
        Me.SexualVio_M30to34.Name = "SexualVio_M30to34"
        Me.SexualVio_M30to34.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M30to34.TabIndex = 16
        Me.SexualVio_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_FTotal
        '
        Me.SexualVio_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.SexualVio_FTotal.Enabled = False
        Me.SexualVio_FTotal.Location = New System.Drawing.Point(1007, 400)
        Me.SexualVio_FTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_FTotal.MaxLength = 20
        Me.SexualVio_FTotal.Name = "SexualVio_FTotal"
        Me.SexualVio_FTotal.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_FTotal.TabIndex = 3917
        Me.SexualVio_FTotal.TabStop = False
        Me.SexualVio_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F35to39
        '
        Me.SexualVio_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F35to39.Location = New System.Drawing.Point(721, 400)
        Me.SexualVio_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F35to39.MaxLength = 20
        Me.SexualVio_F35to39.Name = "SexualVio_F35to39"
        Me.SexualVio_F35to39.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F35to39.TabIndex = 7
        Me.SexualVio_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F30to34
        '
        Me.SexualVio_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F30to34.Location = New System.Drawing.Point(650, 400)
        Me.SexualVio_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F30to34.MaxLength = 20
        Me.SexualVio_F30to34.Name = "SexualVio_F30to34"
        Me.SexualVio_F30to34.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F30to34.TabIndex = 6
        Me.SexualVio_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F15to19
        '
        Me.SexualVio_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F15to19.Location = New System.Drawing.Point(437, 400)
        Me.SexualVio_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F15to19.MaxLength = 20
        Me.SexualVio_F15to19.Name = "SexualVio_F15to19"
        Me.SexualVio_F15to19.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F15to19.TabIndex = 3
        Me.SexualVio_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F10to14
        '
        Me.SexualVio_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F10to14.Location = New System.Drawing.Point(366, 400)
        Me.SexualVio_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F10to14.MaxLength = 20
        Me.SexualVio_F10to14.Name = "SexualVio_F10to14"
        Me.SexualVio_F10to14.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F10to14.TabIndex = 2
        Me.SexualVio_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(1005, 344)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(66, 50)
        Me.Label218.TabIndex = 3891
        Me.Label218.Text = "Total"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(295, 344)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(62, 50)
        Me.Label196.TabIndex = 3858
        Me.Label196.Text = "<10 years"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(366, 344)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(62, 50)
        Me.Label199.TabIndex = 3861
        Me.Label199.Text = "10-14 years"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(437, 344)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(62, 50)
        Me.Label200.TabIndex = 3862
        Me.Label200.Text = "15-19 years"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(508, 344)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(62, 50)
        Me.Label201.TabIndex = 3863
        Me.Label201.Text = "20-24 years"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(579, 344)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(62, 50)
        Me.Label202.TabIndex = 3864
        Me.Label202.Text = "25-29 years"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(650, 344)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(62, 50)
        Me.Label203.TabIndex = 3865
        Me.Label203.Text = "30-34 years"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(721, 344)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(62, 50)
        Me.Label204.TabIndex = 3866
        Me.Label204.Text = "35-39 years"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(792, 344)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(62, 50)
        Me.Label205.TabIndex = 3867
        Me.Label205.Text = "40-44 years"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(863, 344)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(62, 50)
        Me.Label206.TabIndex = 3868
        Me.Label206.Text = "45-49 years"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(934, 344)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(62, 50)
        Me.Label207.TabIndex = 3870
        Me.Label207.Text = "50+ years"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SexualVio_FU10
        '
        Me.SexualVio_FU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_FU10.Location = New System.Drawing.Point(295, 400)
        Me.SexualVio_FU10.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_FU10.MaxLength = 20
        Me.SexualVio_FU10.Name = "SexualVio_FU10"
        Me.SexualVio_FU10.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_FU10.TabIndex = 1
        Me.SexualVio_FU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F20to24
        '
        Me.SexualVio_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F20to24.Location = New System.Drawing.Point(508, 400)
        Me.SexualVio_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F20to24.MaxLength = 20
        Me.SexualVio_F20to24.Name = "SexualVio_F20to24"
        Me.SexualVio_F20to24.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F20to24.TabIndex = 4
        Me.SexualVio_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M20to24
        '
        Me.SexualVio_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M20to24.Location = New System.Drawing.Point(508, 438)
        Me.SexualVio_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M20to24.MaxLength = 20
        Me.SexualVio_M20to24.Name = "SexualVio_M20to24"
        Me.SexualVio_M20to24.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M20to24.TabIndex = 14
        Me.SexualVio_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F25to29
        '
        Me.SexualVio_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F25to29.Location = New System.Drawing.Point(579, 400)
        Me.SexualVio_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F25to29.MaxLength = 20
        Me.SexualVio_F25to29.Name = "SexualVio_F25to29"
        Me.SexualVio_F25to29.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F25to29.TabIndex = 5
        Me.SexualVio_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M25to29
        '
        Me.SexualVio_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M25to29.Location = New System.Drawing.Point(579, 438)
        Me.SexualVio_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M25to29.MaxLength = 20
        Me.SexualVio_M25to29.Name = "SexualVio_M25to29"
        Me.SexualVio_M25to29.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M25to29.TabIndex = 15
        Me.SexualVio_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(5, 395)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(210, 37)
        Me.Label194.TabIndex = 100871
        Me.Label194.Text = "Female"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(5, 433)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(210, 37)
        Me.Label177.TabIndex = 100872
        Me.Label177.Text = "Male"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 509)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(210, 37)
        Me.Label6.TabIndex = 100876
        Me.Label6.Text = "Female"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(5, 547)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(210, 37)
        Me.Label225.TabIndex = 100878
        Me.Label225.Text = "Male"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label253, 13)
        Me.Label253.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(1, 471)
        Me.Label253.Margin = New System.Windows.Forms.Padding(0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(1074, 37)
        Me.Label253.TabIndex = 100874
        Me.Label253.Text = "Physical and / or Emotional Violence"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SexualVio_F40to44
        '
        Me.SexualVio_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F40to44.Location = New System.Drawing.Point(792, 400)
        Me.SexualVio_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F40to44.MaxLength = 20
        Me.SexualVio_F40to44.Name = "SexualVio_F40to44"
        Me.SexualVio_F40to44.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F40to44.TabIndex = 8
        Me.SexualVio_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_FG50
        '
        Me.SexualVio_FG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_FG50.Location = New System.Drawing.Point(934, 400)
        Me.SexualVio_FG50.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_FG50.MaxLength = 20
        Me.SexualVio_FG50.Name = "SexualVio_FG50"
        Me.SexualVio_FG50.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_FG50.TabIndex = 10
        Me.SexualVio_FG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_F45to49
        '
        Me.SexualVio_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_F45to49.Location = New System.Drawing.Point(863, 400)
        Me.SexualVio_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_F45to49.MaxLength = 20
        Me.SexualVio_F45to49.Name = "SexualVio_F45to49"
        Me.SexualVio_F45to49.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_F45to49.TabIndex = 9
        Me.SexualVio_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M40to44
        '
        Me.SexualVio_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M40to44.Location = New System.Drawing.Point(792, 438)
        Me.SexualVio_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M40to44.MaxLength = 20
        Me.SexualVio_M40to44.Name = "SexualVio_M40to44"
        Me.SexualVio_M40to44.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M40to44.TabIndex = 18
        Me.SexualVio_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M45to49
        '
        Me.SexualVio_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M45to49.Location = New System.Drawing.Point(863, 438)
        Me.SexualVio_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M45to49.MaxLength = 20
        Me.SexualVio_M45to49.Name = "SexualVio_M45to49"
        Me.SexualVio_M45to49.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M45to49.TabIndex = 19
        Me.SexualVio_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_MG50
        '
        Me.SexualVio_MG50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_MG50.Location = New System.Drawing.Point(934, 438)
        Me.SexualVio_MG50.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_MG50.MaxLength = 20
        Me.SexualVio_MG50.Name = "SexualVio_MG50"
        Me.SexualVio_MG50.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_MG50.TabIndex = 20
        Me.SexualVio_MG50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_MU10
        '
        Me.SexualVio_MU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_MU10.Location = New System.Drawing.Point(295, 438)
        Me.SexualVio_MU10.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_MU10.MaxLength = 20
        Me.SexualVio_MU10.Name = "SexualVio_MU10"
        Me.SexualVio_MU10.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_MU10.TabIndex = 11
        Me.SexualVio_MU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M10to14
        '
        Me.SexualVio_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M10to14.Location = New System.Drawing.Point(366, 438)
        Me.SexualVio_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M10to14.MaxLength = 20
        Me.SexualVio_M10to14.Name = "SexualVio_M10to14"
        Me.SexualVio_M10to14.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M10to14.TabIndex = 12
        Me.SexualVio_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexualVio_M15to19
        '
        Me.SexualVio_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SexualVio_M15to19.Location = New System.Drawing.Point(437, 438)
        Me.SexualVio_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.SexualVio_M15to19.MaxLength = 20
        Me.SexualVio_M15to19.Name = "SexualVio_M15to19"
        Me.SexualVio_M15to19.Size = New System.Drawing.Size(62, 27)
        Me.SexualVio_M15to19.TabIndex = 13
        Me.SexualVio_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_MU10
        '
        Me.PEPService_MU10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_MU10.Location = New System.Drawing.Point(295, 704)
        Me.PEPService_MU10.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_MU10.MaxLength = 20
        Me.PEPService_MU10.Name = "PEPService_MU10"
        Me.PEPService_MU10.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_MU10.TabIndex = 51
        Me.PEPService_MU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M10to14
        '
        Me.PEPService_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M10to14.Location = New System.Drawing.Point(366, 704)
        Me.PEPService_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M10to14.MaxLength = 20
        Me.PEPService_M10to14.Name = "PEPService_M10to14"
        Me.PEPService_M10to14.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M10to14.TabIndex = 52
        Me.PEPService_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M15to19
        '
        Me.PEPService_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M15to19.Location = New System.Drawing.Point(437, 704)
        Me.PEPService_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M15to19.MaxLength = 20
        Me.PEPService_M15to19.Name = "PEPService_M15to19"
        Me.PEPService_M15to19.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M15to19.TabIndex = 53
        Me.PEPService_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M20to24
        '
        Me.PEPService_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M20to24.Location = New System.Drawing.Point(508, 704)
        Me.PEPService_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M20to24.MaxLength = 20
        Me.PEPService_M20to24.Name = "PEPService_M20to24"
        Me.PEPService_M20to24.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M20to24.TabIndex = 54
        Me.PEPService_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M25to29
        '
        Me.PEPService_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M25to29.Location = New System.Drawing.Point(579, 704)
        Me.PEPService_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.PEPService_M25to29.MaxLength = 20
        Me.PEPService_M25to29.Name = "PEPService_M25to29"
        Me.PEPService_M25to29.Size = New System.Drawing.Size(62, 27)
        Me.PEPService_M25to29.TabIndex = 55
        Me.PEPService_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEPService_M30to34
        '
        Me.PEPService_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PEPService_M30to34.Location = New System.Drawing.Point(650, 704)
        Me.PEPService_M30to34.Margin = New System.Windows.Forms.Padding(4)
    End Sub
End Class
