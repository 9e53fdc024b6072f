Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.M25to49N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_22.Location = New System.Drawing.Point(791, 714)
        Me.M25to49N_22.Name = "M25to49N_22"
        Me.M25to49N_22.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_22.TabIndex = 7196
        Me.M25to49N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_22
        '
        Me.F10to14N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_22.Location = New System.Drawing.Point(1103, 714)
        Me.F10to14N_22.Name = "F10to14N_22"
        Me.F10to14N_22.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_22.TabIndex = 7201
        Me.F10to14N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_22
        '
        Me.F15to19N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_22.Location = New System.Drawing.Point(1155, 714)
        Me.F15to19N_22.Name = "F15to19N_22"
        Me.F15to19N_22.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_22.TabIndex = 7202
        Me.F15to19N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_22
        '
        Me.F20to24N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_22.Location = New System.Drawing.Point(1207, 714)
        Me.F20to24N_22.Name = "F20to24N_22"
        Me.F20to24N_22.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_22.TabIndex = 7203
        Me.F20to24N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_22
        '
        Me.F25to49N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_22.Location = New System.Drawing.Point(1259, 714)
        Me.F25to49N_22.Name = "F25to49N_22"
        Me.F25to49N_22.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_22.TabIndex = 7204
        Me.F25to49N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_21
        '
        Me.F25to49N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_21.Location = New System.Drawing.Point(1259, 673)
        Me.F25to49N_21.Name = "F25to49N_21"
        Me.F25to49N_21.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_21.TabIndex = 7186
        Me.F25to49N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_21
        '
        Me.F20to24N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_21.Location = New System.Drawing.Point(1207, 673)
        Me.F20to24N_21.Name = "F20to24N_21"
        Me.F20to24N_21.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_21.TabIndex = 7185
        Me.F20to24N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_21
        '
        Me.F15to19N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_21.Location = New System.Drawing.Point(1155, 673)
        Me.F15to19N_21.Name = "F15to19N_21"
        Me.F15to19N_21.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_21.TabIndex = 7184
        Me.F15to19N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_21
        '
        Me.F10to14N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_21.Location = New System.Drawing.Point(1103, 673)
        Me.F10to14N_21.Name = "F10to14N_21"
        Me.F10to14N_21.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_21.TabIndex = 7183
        Me.F10to14N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_21
        '
        Me.M25to49N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_21.Location = New System.Drawing.Point(791, 673)
        Me.M25to49N_21.Name = "M25to49N_21"
        Me.M25to49N_21.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_21.TabIndex = 7178
        Me.M25to49N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_21
        '
        Me.M20to24N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_21.Location = New System.Drawing.Point(739, 673)
        Me.M20to24N_21.Name = "M20to24N_21"
        Me.M20to24N_21.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_21.TabIndex = 7177
        Me.M20to24N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_21
        '
        Me.M15to19N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_21.Location = New System.Drawing.Point(687, 673)
        Me.M15to19N_21.Name = "M15to19N_21"
        Me.M15to19N_21.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_21.TabIndex = 7176
        Me.M15to19N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_21
        '
        Me.M10to14N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_21.Location = New System.Drawing.Point(635, 673)
        Me.M10to14N_21.Name = "M10to14N_21"
        Me.M10to14N_21.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_21.TabIndex = 7175
        Me.M10to14N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Preg_AlreadyART
        '
        Me.Preg_AlreadyART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preg_AlreadyART.Location = New System.Drawing.Point(1363, 1066)
        Me.Preg_AlreadyART.Name = "Preg_AlreadyART"
        Me.Preg_AlreadyART.Size = New System.Drawing.Size(45, 22)
        Me.Preg_AlreadyART.TabIndex = 7284
        Me.Preg_AlreadyART.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label248, 3)
        Me.Label248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(1308, 992)
        Me.Label248.Margin = New System.Windows.Forms.Padding(0)
        Me.Label248.Name = "Label248"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label248, 2)
        Me.Label248.Size = New System.Drawing.Size(156, 64)
        Me.Label248.TabIndex = 7284
        Me.Label248.Text = "Already on ART at the beginning of current pregnancy"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CrossSectional
        '
        Me.CrossSectional.AutoScroll = True
        Me.CrossSectional.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CrossSectional.Controls.Add(Me.TableLayoutPanel3)
        Me.CrossSectional.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrossSectional.Location = New System.Drawing.Point(4, 28)
        Me.CrossSectional.Margin = New System.Windows.Forms.Padding(0)
        Me.CrossSectional.Name = "CrossSectional"
        Me.CrossSectional.Padding = New System.Windows.Forms.Padding(3)
        Me.CrossSectional.Size = New System.Drawing.Size(1477, 1260)
        Me.CrossSectional.TabIndex = 4
        Me.CrossSectional.Text = "Old Cross Sectional"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.AutoScroll = True
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 14
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label50, 13, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_28, 13, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.LTF_34, 1, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_24, 13, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label76, 0, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Death_33, 1, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_25, 13, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label61, 0, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.TO_32, 1, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_110, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label60, 0, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label59, 0, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_110, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Stop_31, 1, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_110, 4, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_110, 5, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_110, 6, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_110, 7, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_110, 8, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label83, 0, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_110, 9, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_110, 10, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_110, 11, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_17, 7, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_17, 8, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_17, 9, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_28, 2, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_28, 3, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_28, 4, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_28, 5, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_28, 6, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_28, 7, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_28, 8, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_28, 9, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_28, 10, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_28, 11, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_17, 10, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_17, 11, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_17, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_17, 5, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_17, 6, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_16, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_16, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_16, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_16, 5, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_16, 6, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_24, 11, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_25, 10, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_28, 1, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_25, 9, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_25, 11, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_24, 10, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_24, 9, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_16, 7, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_16, 8, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_25, 8, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_16, 9, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_25, 7, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_28, 12, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_23, 9, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_25, 12, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_24, 12, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_24, 8, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_25, 6, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_16, 10, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_25, 5, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_24, 7, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_21, 10, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_25, 4, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_16, 11, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_24, 6, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_25, 3, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_19, 12, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_24, 5, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_19, 11, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_19, 10, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_25, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_19, 9, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_24, 4, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_19, 8, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_24, 3, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_19, 6, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_24, 2, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_19, 5, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_25, 2, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_19, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_19, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_19, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_24, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_19, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_23, 11, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_18, 12, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_23, 10, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_18, 11, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 0, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 0, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_18, 10, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_18, 9, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_23, 5, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_23, 6, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_18, 8, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_23, 3, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_23, 8, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_23, 7, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_18, 7, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_23, 2, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_18, 6, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_23, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_18, 5, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_22, 12, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_18, 4, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_22, 11, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_23, 12, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_211, 12, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_18, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_21, 11, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_211, 11, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 0, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_210, 12, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_210, 11, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_23, 4, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_211, 10, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_18, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_18, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_210, 10, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_211, 9, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_22, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_21, 9, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_211, 8, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_210, 9, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_15, 12, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_21, 8, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_211, 7, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_15, 11, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_210, 8, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_22, 6, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_211, 6, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_22, 4, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_22, 10, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_210, 7, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_211, 5, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_15, 10, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_14, 9, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_211, 4, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_210, 6, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_13, 9, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_22, 8, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_211, 3, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_22, 7, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_210, 5, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_11, 10, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_211, 2, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_15, 9, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_15, 8, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_210, 4, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_211, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_15, 7, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_21, 6, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_210, 3, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_22, 9, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_21, 12, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_21, 5, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_210, 2, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_21, 3, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_21, 4, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_15, 6, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_15, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_210, 1, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_15, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_21, 7, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label53, 0, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_15, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_21, 2, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_22, 5, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_15, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_14, 12, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_21, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_14, 11, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_14, 10, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_14, 8, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_22, 3, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_14, 7, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_14, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label54, 0, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_14, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 12, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label46, 11, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 10, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_22, 13, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label44, 9, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_22, 2, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 8, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 6, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 5, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 4, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 7, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 3, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 2, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 2, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 7, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_14, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_13, 11, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_13, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_13, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_13, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_13, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_13, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_12, 12, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_12, 11, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_12, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_11, 11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_11, 9, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_11, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_12, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_12, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_14, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_13, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_14, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_14, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_15, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label195, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_12, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label196, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label197, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_11, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_11, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_11, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_11, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_11, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_11, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 7, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 13, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 11, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 12, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_13, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_12, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_13, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_12, 10, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label198, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_12, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_12, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_12, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_13, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_16, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_11, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_17, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_19, 7, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_110, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_12, 9, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_17, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_17, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label99, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_112, 12, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label100, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_11, 12, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_13, 12, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_110, 12, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_16, 12, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_111, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalM_111, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.MLT1_111, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.M1to4_111, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.M5to14_111, 5, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.M15Plus_111, 6, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TotalF_111, 7, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.FLT1_111, 8, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.F1to4_111, 9, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.F5to14_111, 10, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.F15Plus_111, 11, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_17, 12, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Preg_111, 12, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_11, 13, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_12, 13, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_13, 13, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_14, 13, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_15, 13, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_16, 13, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_111, 13, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_17, 13, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_18, 13, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_19, 13, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_110, 13, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_21, 13, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_23, 13, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_210, 13, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.BFeed_211, 13, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label77, 0, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_30, 1, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 2, 27)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 3)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 32
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1048, 1221)
        Me.TableLayoutPanel3.TabIndex = 10
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(999, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 40)
        Me.Label50.TabIndex = 278
        Me.Label50.Text = "Breast Feeding"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BFeed_28
        '
        Me.BFeed_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeed_28.Location = New System.Drawing.Point(999, 959)
        Me.BFeed_28.Name = "BFeed_28"
        Me.BFeed_28.ReadOnly = True
        Me.BFeed_28.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_28.TabIndex = 6248
        Me.BFeed_28.TabStop = False
        Me.BFeed_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_28.Visible = False
        '
        'LTF_34
        '
        Me.LTF_34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LTF_34.Location = New System.Drawing.Point(375, 1147)
        Me.LTF_34.Name = "LTF_34"
        Me.LTF_34.Size = New System.Drawing.Size(44, 23)
        Me.LTF_34.TabIndex = 6252
        Me.LTF_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BFeed_24
        '
        Me.BFeed_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_24.Location = New System.Drawing.Point(999, 877)
        Me.BFeed_24.Name = "BFeed_24"
        Me.BFeed_24.ReadOnly = True
        Me.BFeed_24.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_24.TabIndex = 6222
        Me.BFeed_24.TabStop = False
        Me.BFeed_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_24.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(1, 1139)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(370, 40)
        Me.Label76.TabIndex = 109
        Me.Label76.Text = "3.4 Lost to follow up / Unknown"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Death_33
        '
        Me.Death_33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_33.Location = New System.Drawing.Point(375, 1106)
        Me.Death_33.Name = "Death_33"
        Me.Death_33.Size = New System.Drawing.Size(44, 23)
        Me.Death_33.TabIndex = 6251
        Me.Death_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BFeed_25
        '
        Me.BFeed_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_25.Location = New System.Drawing.Point(999, 918)
        Me.BFeed_25.Name = "BFeed_25"
        Me.BFeed_25.ReadOnly = True
        Me.BFeed_25.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_25.TabIndex = 6235
        Me.BFeed_25.TabStop = False
        Me.BFeed_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_25.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(1, 1098)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(370, 40)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "3.3 Death"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TO_32
        '
        Me.TO_32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TO_32.Location = New System.Drawing.Point(375, 1065)
        Me.TO_32.Name = "TO_32"
        Me.TO_32.Size = New System.Drawing.Size(44, 23)
        Me.TO_32.TabIndex = 6250
        Me.TO_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_110
        '
        Me.TotalM_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_110.Location = New System.Drawing.Point(427, 507)
        Me.TotalM_110.Name = "TotalM_110"
        Me.TotalM_110.ReadOnly = True
        Me.TotalM_110.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_110.TabIndex = 6132
        Me.TotalM_110.TabStop = False
        Me.TotalM_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(1, 1057)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(370, 40)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "3.2 Transferred out"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(1, 1016)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(370, 40)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "3.1 Stopped ART"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLT1_110
        '
        Me.MLT1_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_110.Location = New System.Drawing.Point(479, 507)
        Me.MLT1_110.Name = "MLT1_110"
        Me.MLT1_110.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_110.TabIndex = 6133
        Me.MLT1_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Stop_31
        '
        Me.Stop_31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Stop_31.Location = New System.Drawing.Point(375, 1024)
        Me.Stop_31.Name = "Stop_31"
        Me.Stop_31.Size = New System.Drawing.Size(45, 23)
        Me.Stop_31.TabIndex = 6249
        Me.Stop_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_110
        '
        Me.M1to4_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_110.Location = New System.Drawing.Point(531, 507)
        Me.M1to4_110.Name = "M1to4_110"
        Me.M1to4_110.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_110.TabIndex = 6134
        Me.M1to4_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_110
        '
        Me.M5to14_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_110.Location = New System.Drawing.Point(583, 507)
        Me.M5to14_110.Name = "M5to14_110"
        Me.M5to14_110.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_110.TabIndex = 6135
        Me.M5to14_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_110
        '
        Me.M15Plus_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_110.Location = New System.Drawing.Point(635, 507)
        Me.M15Plus_110.Name = "M15Plus_110"
        Me.M15Plus_110.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_110.TabIndex = 6136
        Me.M15Plus_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_110
        '
        Me.TotalF_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_110.Location = New System.Drawing.Point(687, 507)
        Me.TotalF_110.Name = "TotalF_110"
        Me.TotalF_110.ReadOnly = True
        Me.TotalF_110.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_110.TabIndex = 6137
        Me.TotalF_110.TabStop = False
        Me.TotalF_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_110
        '
        Me.FLT1_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_110.Location = New System.Drawing.Point(739, 507)
        Me.FLT1_110.Name = "FLT1_110"
        Me.FLT1_110.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_110.TabIndex = 6138
        Me.FLT1_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label83, 14)
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(1, 992)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(1046, 23)
        Me.Label83.TabIndex = 242
        Me.Label83.Text = "ART FOLLOW UP: Persons ever on ART at this facility (incl TI on ART) who are not c" &
    "urrently on ART in this quarter (2.11-2.8)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F1to4_110
        '
        Me.F1to4_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_110.Location = New System.Drawing.Point(791, 507)
        Me.F1to4_110.Name = "F1to4_110"
        Me.F1to4_110.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_110.TabIndex = 6139
        Me.F1to4_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_110
        '
        Me.F5to14_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_110.Location = New System.Drawing.Point(843, 507)
        Me.F5to14_110.Name = "F5to14_110"
        Me.F5to14_110.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_110.TabIndex = 6140
        Me.F5to14_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_110
        '
        Me.F15Plus_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_110.Location = New System.Drawing.Point(895, 507)
        Me.F15Plus_110.Name = "F15Plus_110"
        Me.F15Plus_110.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_110.TabIndex = 6141
        Me.F15Plus_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_17
        '
        Me.TotalF_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_17.Location = New System.Drawing.Point(687, 384)
        Me.TotalF_17.Name = "TotalF_17"
        Me.TotalF_17.ReadOnly = True
        Me.TotalF_17.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_17.TabIndex = 6098
        Me.TotalF_17.TabStop = False
        Me.TotalF_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_17
        '
        Me.FLT1_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_17.Location = New System.Drawing.Point(739, 384)
        Me.FLT1_17.Name = "FLT1_17"
        Me.FLT1_17.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_17.TabIndex = 6099
        Me.FLT1_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_17
        '
        Me.F1to4_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_17.Location = New System.Drawing.Point(791, 384)
        Me.F1to4_17.Name = "F1to4_17"
        Me.F1to4_17.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_17.TabIndex = 6100
        Me.F1to4_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalM_28
        '
        Me.TotalM_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalM_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalM_28.Location = New System.Drawing.Point(427, 959)
        Me.TotalM_28.Name = "TotalM_28"
        Me.TotalM_28.ReadOnly = True
        Me.TotalM_28.Size = New System.Drawing.Size(44, 23)
        Me.TotalM_28.TabIndex = 6237
        Me.TotalM_28.TabStop = False
        Me.TotalM_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MLT1_28
        '
        Me.MLT1_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MLT1_28.Location = New System.Drawing.Point(479, 959)
        Me.MLT1_28.Name = "MLT1_28"
        Me.MLT1_28.ReadOnly = True
        Me.MLT1_28.Size = New System.Drawing.Size(44, 23)
        Me.MLT1_28.TabIndex = 6238
        Me.MLT1_28.TabStop = False
        Me.MLT1_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_28
        '
        Me.M1to4_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M1to4_28.Location = New System.Drawing.Point(531, 959)
        Me.M1to4_28.Name = "M1to4_28"
        Me.M1to4_28.ReadOnly = True
        Me.M1to4_28.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_28.TabIndex = 6239
        Me.M1to4_28.TabStop = False
        Me.M1to4_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_28
        '
        Me.M5to14_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M5to14_28.Location = New System.Drawing.Point(583, 959)
        Me.M5to14_28.Name = "M5to14_28"
        Me.M5to14_28.ReadOnly = True
        Me.M5to14_28.Size = New System.Drawing.Size(44, 23)
        Me.M5to14_28.TabIndex = 6240
        Me.M5to14_28.TabStop = False
        Me.M5to14_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15Plus_28
        '
        Me.M15Plus_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15Plus_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M15Plus_28.Location = New System.Drawing.Point(635, 959)
        Me.M15Plus_28.Name = "M15Plus_28"
        Me.M15Plus_28.ReadOnly = True
        Me.M15Plus_28.Size = New System.Drawing.Size(44, 23)
        Me.M15Plus_28.TabIndex = 6241
        Me.M15Plus_28.TabStop = False
        Me.M15Plus_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_28
        '
        Me.TotalF_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_28.Location = New System.Drawing.Point(687, 959)
        Me.TotalF_28.Name = "TotalF_28"
        Me.TotalF_28.ReadOnly = True
        Me.TotalF_28.Size = New System.Drawing.Size(44, 23)
        Me.TotalF_28.TabIndex = 6242
        Me.TotalF_28.TabStop = False
        Me.TotalF_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1_28
        '
        Me.FLT1_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FLT1_28.Location = New System.Drawing.Point(739, 959)
        Me.FLT1_28.Name = "FLT1_28"
        Me.FLT1_28.ReadOnly = True
        Me.FLT1_28.Size = New System.Drawing.Size(44, 23)
        Me.FLT1_28.TabIndex = 6243
        Me.FLT1_28.TabStop = False
        Me.FLT1_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4_28
        '
        Me.F1to4_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F1to4_28.Location = New System.Drawing.Point(791, 959)
        Me.F1to4_28.Name = "F1to4_28"
        Me.F1to4_28.ReadOnly = True
        Me.F1to4_28.Size = New System.Drawing.Size(44, 23)
        Me.F1to4_28.TabIndex = 6244
        Me.F1to4_28.TabStop = False
        Me.F1to4_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_28
        '
        Me.F5to14_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F5to14_28.Location = New System.Drawing.Point(843, 959)
        Me.F5to14_28.Name = "F5to14_28"
        Me.F5to14_28.ReadOnly = True
        Me.F5to14_28.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_28.TabIndex = 6245
        Me.F5to14_28.TabStop = False
        Me.F5to14_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_28
        '
        Me.F15Plus_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15Plus_28.Location = New System.Drawing.Point(895, 959)
        Me.F15Plus_28.Name = "F15Plus_28"
        Me.F15Plus_28.ReadOnly = True
        Me.F15Plus_28.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_28.TabIndex = 6246
        Me.F15Plus_28.TabStop = False
        Me.F15Plus_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to14_17
        '
        Me.F5to14_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to14_17.Location = New System.Drawing.Point(843, 384)
        Me.F5to14_17.Name = "F5to14_17"
        Me.F5to14_17.Size = New System.Drawing.Size(44, 23)
        Me.F5to14_17.TabIndex = 6101
        Me.F5to14_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15Plus_17
        '
        Me.F15Plus_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15Plus_17.Location = New System.Drawing.Point(895, 384)
        Me.F15Plus_17.Name = "F15Plus_17"
        Me.F15Plus_17.Size = New System.Drawing.Size(44, 23)
        Me.F15Plus_17.TabIndex = 6102
        Me.F15Plus_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1to4_17
        '
        Me.M1to4_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4_17.Location = New System.Drawing.Point(531, 384)
        Me.M1to4_17.Name = "M1to4_17"
        Me.M1to4_17.Size = New System.Drawing.Size(44, 23)
        Me.M1to4_17.TabIndex = 6095
        Me.M1to4_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5to14_17
        '
        Me.M5to14_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to14_17.Location = New System.Drawing.Point(583, 384)

    End Sub

End Class
