Partial Class frmHTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.POS2_TOTAL30TO34.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL30TO34.TabIndex = 100885
        Me.POS2_TOTAL30TO34.TabStop = False
        Me.POS2_TOTAL30TO34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F40TO44
        '
        Me.POS2_F40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F40TO44.BackColor = System.Drawing.Color.White
        Me.POS2_F40TO44.Location = New System.Drawing.Point(2014, 928)
        Me.POS2_F40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F40TO44.MaxLength = 20
        Me.POS2_F40TO44.Name = "POS2_F40TO44"
        Me.POS2_F40TO44.ReadOnly = True
        Me.POS2_F40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F40TO44.TabIndex = 160
        Me.POS2_F40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL40TO44
        '
        Me.POS2_TOTAL40TO44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL40TO44.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL40TO44.Enabled = False
        Me.POS2_TOTAL40TO44.Location = New System.Drawing.Point(2175, 928)
        Me.POS2_TOTAL40TO44.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL40TO44.MaxLength = 20
        Me.POS2_TOTAL40TO44.Name = "POS2_TOTAL40TO44"
        Me.POS2_TOTAL40TO44.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL40TO44.TabIndex = 100888
        Me.POS2_TOTAL40TO44.TabStop = False
        Me.POS2_TOTAL40TO44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_F50PLUS
        '
        Me.POS2_F50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_F50PLUS.BackColor = System.Drawing.Color.White
        Me.POS2_F50PLUS.Location = New System.Drawing.Point(2014, 1074)
        Me.POS2_F50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_F50PLUS.MaxLength = 20
        Me.POS2_F50PLUS.Name = "POS2_F50PLUS"
        Me.POS2_F50PLUS.ReadOnly = True
        Me.POS2_F50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS2_F50PLUS.TabIndex = 192
        Me.POS2_F50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_TOTAL50PLUS
        '
        Me.POS2_TOTAL50PLUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_TOTAL50PLUS.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_TOTAL50PLUS.Enabled = False
        Me.POS2_TOTAL50PLUS.Location = New System.Drawing.Point(2175, 1074)
        Me.POS2_TOTAL50PLUS.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_TOTAL50PLUS.MaxLength = 20
        Me.POS2_TOTAL50PLUS.Name = "POS2_TOTAL50PLUS"
        Me.POS2_TOTAL50PLUS.Size = New System.Drawing.Size(138, 38)
        Me.POS2_TOTAL50PLUS.TabIndex = 100891
        Me.POS2_TOTAL50PLUS.TabStop = False
        Me.POS2_TOTAL50PLUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_M45TO49
        '
        Me.POS2_M45TO49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_M45TO49.BackColor = System.Drawing.Color.White
        Me.POS2_M45TO49.Location = New System.Drawing.Point(1853, 1001)
        Me.POS2_M45TO49.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_M45TO49.MaxLength = 20
        Me.POS2_M45TO49.Name = "POS2_M45TO49"
        Me.POS2_M45TO49.ReadOnly = True
        Me.POS2_M45TO49.Size = New System.Drawing.Size(138, 38)
        Me.POS2_M45TO49.TabIndex = 175
        Me.POS2_M45TO49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POS2_FTOTAL
        '
        Me.POS2_FTOTAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POS2_FTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.POS2_FTOTAL.Enabled = False
        Me.POS2_FTOTAL.Location = New System.Drawing.Point(2014, 1147)
        Me.POS2_FTOTAL.Margin = New System.Windows.Forms.Padding(8)
        Me.POS2_FTOTAL.MaxLength = 20
        Me.POS2_FTOTAL.Name = "POS2_FTOTAL"
        Me.POS2_FTOTAL.Size = New System.Drawing.Size(138, 38)
        Me.POS2_FTOTAL.TabIndex = 100889
        Me.POS2_FTOTAL.TabStop = False
        Me.POS2_FTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label129, 19)
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label129.Location = New System.Drawing.Point(1, 1203)
        Me.Label129.Margin = New System.Windows.Forms.Padding(0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(2349, 39)
        Me.Label129.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 19
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 286.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label203, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label204, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label140, 15, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label133, 18, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label165, 14, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label164, 11, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label142, 17, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label138, 16, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label137, 15, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 12, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 11, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label141, 13, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label147, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label148, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label149, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label150, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label153, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label156, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label157, 9, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label158, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label159, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label160, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label163, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label218, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label219, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label132, 0, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label217, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label216, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label215, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label214, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label205, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label213, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label212, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label211, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label210, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label209, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label208, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label207, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label206, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTALL1, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTALL1, 17, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_FL1, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_FL1, 16, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_ML1, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_ML1, 15, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL1TO4, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL1TO4, 17, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F1TO4, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F1TO4, 16, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M1TO4, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M1TO4, 15, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL5TO9, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL5TO9, 17, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F5TO9, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F5TO9, 16, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M5TO9, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M5TO9, 15, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL10TO14, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL10TO14, 17, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F10TO14, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F10TO14, 16, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M10TO14, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M10TO14, 15, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL15TO19, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL15TO19, 17, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F15TO19, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F15TO19, 16, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M15TO19, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M15TO19, 15, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL20TO24, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL20TO24, 17, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F20TO24, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F20TO24, 16, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M20TO24, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M20TO24, 15, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL25TO29, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL25TO29, 17, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F25TO29, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F25TO29, 16, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M25TO29, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M25TO29, 15, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTALL1, 9, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTALL1, 13, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_FL1, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_FL1, 12, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_ML1, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_ML1, 11, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL1TO4, 9, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL1TO4, 13, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F1TO4, 8, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F1TO4, 12, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M1TO4, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M1TO4, 11, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL5TO9, 9, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL5TO9, 13, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F5TO9, 8, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F5TO9, 12, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M5TO9, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M5TO9, 11, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL10TO14, 9, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL10TO14, 13, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F10TO14, 8, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F10TO14, 12, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M10TO14, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M10TO14, 11, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL15TO19, 9, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL15TO19, 13, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F15TO19, 8, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F15TO19, 12, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M15TO19, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M15TO19, 11, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL20TO24, 9, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL20TO24, 13, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F20TO24, 8, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F20TO24, 12, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M20TO24, 7, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M20TO24, 11, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL25TO29, 9, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL25TO29, 13, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F25TO29, 8, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F25TO29, 12, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M25TO29, 7, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M25TO29, 11, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label176, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label134, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label143, 15, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label139, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL30TO34, 5, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL30TO34, 17, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F30TO34, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F30TO34, 16, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M30TO34, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M30TO34, 15, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL35TO39, 5, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL35TO39, 17, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F35TO39, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F35TO39, 16, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M35TO39, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M35TO39, 15, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL40TO44, 5, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL40TO44, 17, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F40TO44, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F40TO44, 16, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M40TO44, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M40TO44, 15, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL45TO49, 5, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL45TO49, 17, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F45TO49, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F45TO49, 16, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M45TO49, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M45TO49, 15, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL50PLUS, 5, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL50PLUS, 17, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_F50PLUS, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_F50PLUS, 16, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_M50PLUS, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_M50PLUS, 15, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_TOTAL, 5, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_TOTAL, 17, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_FTOTAL, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_FTOTAL, 16, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.OFF_MTOTAL, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.KPOS_MTOTAL, 15, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL30TO34, 9, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL30TO34, 13, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F30TO34, 8, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F30TO34, 12, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M30TO34, 7, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M30TO34, 11, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL35TO39, 9, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL35TO39, 13, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F35TO39, 8, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F35TO39, 12, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M35TO39, 7, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M35TO39, 11, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL40TO44, 9, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL40TO44, 13, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F40TO44, 8, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F40TO44, 12, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M40TO44, 7, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M40TO44, 11, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL45TO49, 9, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL45TO49, 13, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F45TO49, 8, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F45TO49, 12, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M45TO49, 7, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M45TO49, 11, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL50PLUS, 9, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL50PLUS, 13, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_F50PLUS, 8, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_F50PLUS, 12, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_M50PLUS, 7, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_M50PLUS, 11, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_TOTAL, 9, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_TOTAL, 13, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_FTOTAL, 8, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_FTOTAL, 12, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ACC_MTOTAL, 7, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CON_MTOTAL, 11, 15)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2326, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(2363, 1243)
        Me.TableLayoutPanel2.TabIndex = 1
        Me.TableLayoutPanel2.Visible = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(30, 1)
        Me.Label203.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(270, 155)
        Me.Label203.TabIndex = 100932
        Me.Label203.Text = "Indicator"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.Location = New System.Drawing.Point(1, 1)
        Me.Label204.Margin = New System.Windows.Forms.Padding(0)
        Me.Label204.Name = "Label204"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label204, 16)
        Me.Label204.Size = New System.Drawing.Size(20, 1201)
        Me.Label204.TabIndex = 100918
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label140, 3)
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label140.Location = New System.Drawing.Point(1842, 230)
        Me.Label140.Margin = New System.Windows.Forms.Padding(0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(482, 23)
        Me.Label140.TabIndex = 100875
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label133.Location = New System.Drawing.Point(2325, 1)
        Me.Label133.Margin = New System.Windows.Forms.Padding(0)
        Me.Label133.Name = "Label133"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label133, 16)
        Me.Label133.Size = New System.Drawing.Size(37, 1201)
        Me.Label133.TabIndex = 100874
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label165.Location = New System.Drawing.Point(1817, 1)
        Me.Label165.Margin = New System.Windows.Forms.Padding(0)
        Me.Label165.Name = "Label165"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label165, 16)
        Me.Label165.Size = New System.Drawing.Size(24, 1201)
        Me.Label165.TabIndex = 100834
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label164, 3)
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label164.Location = New System.Drawing.Point(1338, 230)
        Me.Label164.Margin = New System.Windows.Forms.Padding(0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(478, 23)
        Me.Label164.TabIndex = 100833
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(2172, 157)
        Me.Label142.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(144, 72)
        Me.Label142.TabIndex = 3891
        Me.Label142.Text = "Total"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(2011, 157)
        Me.Label138.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(144, 72)
        Me.Label138.TabIndex = 3883
        Me.Label138.Text = "Female"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(1850, 157)
        Me.Label137.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(144, 72)
        Me.Label137.TabIndex = 3899
        Me.Label137.Text = "Male"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(1507, 157)
        Me.Label136.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(144, 72)
        Me.Label136.TabIndex = 3881
        Me.Label136.Text = "Female"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(1346, 157)
        Me.Label135.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(144, 72)
        Me.Label135.TabIndex = 3882
        Me.Label135.Text = "Male"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(1668, 157)
        Me.Label141.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(140, 72)
        Me.Label141.TabIndex = 3888
        Me.Label141.Text = "Total"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(338, 157)
        Me.Label147.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(144, 72)
        Me.Label147.TabIndex = 3882
        Me.Label147.Text = "Male"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(499, 157)
        Me.Label148.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(144, 72)
        Me.Label148.TabIndex = 3881
        Me.Label148.Text = "Female"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(842, 157)
        Me.Label149.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(144, 72)
        Me.Label149.TabIndex = 3899
        Me.Label149.Text = "Male"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(1003, 157)
        Me.Label150.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(144, 72)
        Me.Label150.TabIndex = 3883
        Me.Label150.Text = "Female"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(813, 1)
        Me.Label153.Margin = New System.Windows.Forms.Padding(0)
        Me.Label153.Name = "Label153"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label153, 16)
        Me.Label153.Size = New System.Drawing.Size(20, 1201)
        Me.Label153.TabIndex = 3890
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(660, 157)
        Me.Label156.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(144, 72)
        Me.Label156.TabIndex = 3888
        Me.Label156.Text = "Total"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(1164, 157)
        Me.Label157.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(144, 72)
        Me.Label157.TabIndex = 3891
        Me.Label157.Text = "Total"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label158.Location = New System.Drawing.Point(309, 1)
        Me.Label158.Margin = New System.Windows.Forms.Padding(0)
        Me.Label158.Name = "Label158"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label158, 16)
        Me.Label158.Size = New System.Drawing.Size(20, 1201)
        Me.Label158.TabIndex = 3900
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label159, 3)
        Me.Label159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label159.Location = New System.Drawing.Point(834, 230)
        Me.Label159.Margin = New System.Windows.Forms.Padding(0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(482, 23)
        Me.Label159.TabIndex = 3903
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label160, 3)
        Me.Label160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label160.Location = New System.Drawing.Point(330, 230)
        Me.Label160.Margin = New System.Windows.Forms.Padding(0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(482, 23)
        Me.Label160.TabIndex = 3902
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label163.Location = New System.Drawing.Point(1317, 1)
        Me.Label163.Margin = New System.Windows.Forms.Padding(0)
        Me.Label163.Name = "Label163"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label163, 16)
        Me.Label163.Size = New System.Drawing.Size(20, 1201)
        Me.Label163.TabIndex = 3901
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(30, 157)
        Me.Label218.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(270, 72)
        Me.Label218.TabIndex = 100933
        Me.Label218.Text = "Age   /    Sex"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label219.Location = New System.Drawing.Point(22, 230)
        Me.Label219.Margin = New System.Windows.Forms.Padding(0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(286, 23)
        Me.Label219.TabIndex = 100934
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label132, 19)
        Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label132.Location = New System.Drawing.Point(1, 1203)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(2361, 39)
        Me.Label132.TabIndex = 100832
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(30, 1130)
        Me.Label217.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(270, 72)
        Me.Label217.TabIndex = 100931
        Me.Label217.Text = "Total"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(30, 1057)
        Me.Label216.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(270, 72)
        Me.Label216.TabIndex = 100930
        Me.Label216.Text = "50+ years"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(30, 984)
        Me.Label215.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(270, 72)
        Me.Label215.TabIndex = 100929
        Me.Label215.Text = "45-49 years"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(30, 911)
        Me.Label214.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(270, 72)
        Me.Label214.TabIndex = 100928
        Me.Label214.Text = "40-44 years"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(30, 254)
        Me.Label205.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(270, 72)
        Me.Label205.TabIndex = 100919
        Me.Label205.Text = "<1 year"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(30, 838)
        Me.Label213.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(270, 72)
        Me.Label213.TabIndex = 100927
        Me.Label213.Text = "35-39 years"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(30, 782)
        Me.Label212.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(270, 55)
        Me.Label212.TabIndex = 100926
        Me.Label212.Text = "30-34 years"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(30, 692)
        Me.Label211.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(270, 89)
        Me.Label211.TabIndex = 100925
        Me.Label211.Text = "25-29 years"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(30, 619)
        Me.Label210.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(270, 72)
        Me.Label210.TabIndex = 100924
        Me.Label210.Text = "20-24 years"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(30, 546)
        Me.Label209.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(270, 72)
        Me.Label209.TabIndex = 100923
        Me.Label209.Text = "15-19 years"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(30, 473)
        Me.Label208.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(270, 72)
        Me.Label208.TabIndex = 100922
        Me.Label208.Text = "10-14 years"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(30, 400)
        Me.Label207.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(270, 72)
        Me.Label207.TabIndex = 100921
        Me.Label207.Text = "5-9 years"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(30, 327)
        Me.Label206.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(270, 72)
        Me.Label206.TabIndex = 100920
        Me.Label206.Text = "1-4 years"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OFF_TOTALL1
        '
        Me.OFF_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.OFF_TOTALL1.Enabled = False
        Me.OFF_TOTALL1.Location = New System.Drawing.Point(663, 271)
        Me.OFF_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_TOTALL1.MaxLength = 20
        Me.OFF_TOTALL1.Name = "OFF_TOTALL1"
        Me.OFF_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.OFF_TOTALL1.TabIndex = 100890
        Me.OFF_TOTALL1.TabStop = False
        Me.OFF_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_TOTALL1
        '
        Me.KPOS_TOTALL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_TOTALL1.BackColor = System.Drawing.SystemColors.Info
        Me.KPOS_TOTALL1.Enabled = False
        Me.KPOS_TOTALL1.Location = New System.Drawing.Point(2175, 271)
        Me.KPOS_TOTALL1.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_TOTALL1.MaxLength = 20
        Me.KPOS_TOTALL1.Name = "KPOS_TOTALL1"
        Me.KPOS_TOTALL1.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_TOTALL1.TabIndex = 3910
        Me.KPOS_TOTALL1.TabStop = False
        Me.KPOS_TOTALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_FL1
        '
        Me.OFF_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_FL1.Location = New System.Drawing.Point(502, 271)
        Me.OFF_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_FL1.MaxLength = 20
        Me.OFF_FL1.Name = "OFF_FL1"
        Me.OFF_FL1.Size = New System.Drawing.Size(138, 38)
        Me.OFF_FL1.TabIndex = 2
        Me.OFF_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPOS_FL1
        '
        Me.KPOS_FL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KPOS_FL1.Location = New System.Drawing.Point(2014, 271)
        Me.KPOS_FL1.Margin = New System.Windows.Forms.Padding(8)
        Me.KPOS_FL1.MaxLength = 20
        Me.KPOS_FL1.Name = "KPOS_FL1"
        Me.KPOS_FL1.Size = New System.Drawing.Size(138, 38)
        Me.KPOS_FL1.TabIndex = 8
        Me.KPOS_FL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFF_ML1
        '
        Me.OFF_ML1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OFF_ML1.Location = New System.Drawing.Point(341, 271)
        Me.OFF_ML1.Margin = New System.Windows.Forms.Padding(8)
        Me.OFF_ML1.MaxLength = 20
        Me.OFF_ML1.Name = "OFF_ML1"
    End Sub

End Class
