Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Preg_111.TabIndex = 6090
        Me.Preg_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 335)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(364, 40)
        Me.Label26.TabIndex = 293
        Me.Label26.Text = "1.11 Number of persons who started on Isoniazid Preventive Therapy (IPT) during t" & _
    "he reporting quarter (Pre ART and ART) (subset of received care)"
        '
        'BFeed_11
        '
        Me.BFeed_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_11.Location = New System.Drawing.Point(999, 97)
        Me.BFeed_11.Name = "BFeed_11"
        Me.BFeed_11.ReadOnly = True
        Me.BFeed_11.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_11.TabIndex = 6013
        Me.BFeed_11.TabStop = False
        Me.BFeed_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_11.Visible = False
        '
        'BFeed_12
        '
        Me.BFeed_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_12.Location = New System.Drawing.Point(999, 138)
        Me.BFeed_12.Name = "BFeed_12"
        Me.BFeed_12.ReadOnly = True
        Me.BFeed_12.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_12.TabIndex = 6026
        Me.BFeed_12.TabStop = False
        Me.BFeed_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_12.Visible = False
        '
        'BFeed_13
        '
        Me.BFeed_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeed_13.Location = New System.Drawing.Point(999, 179)
        Me.BFeed_13.Name = "BFeed_13"
        Me.BFeed_13.ReadOnly = True
        Me.BFeed_13.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_13.TabIndex = 6039
        Me.BFeed_13.TabStop = False
        Me.BFeed_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_13.Visible = False
        '
        'BFeed_14
        '
        Me.BFeed_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_14.Location = New System.Drawing.Point(999, 220)
        Me.BFeed_14.Name = "BFeed_14"
        Me.BFeed_14.ReadOnly = True
        Me.BFeed_14.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_14.TabIndex = 6052
        Me.BFeed_14.TabStop = False
        Me.BFeed_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_14.Visible = False
        '
        'BFeed_15
        '
        Me.BFeed_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_15.Location = New System.Drawing.Point(999, 261)
        Me.BFeed_15.Name = "BFeed_15"
        Me.BFeed_15.ReadOnly = True
        Me.BFeed_15.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_15.TabIndex = 6065
        Me.BFeed_15.TabStop = False
        Me.BFeed_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_15.Visible = False
        '
        'BFeed_16
        '
        Me.BFeed_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_16.Location = New System.Drawing.Point(999, 302)
        Me.BFeed_16.Name = "BFeed_16"
        Me.BFeed_16.ReadOnly = True
        Me.BFeed_16.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_16.TabIndex = 6078
        Me.BFeed_16.TabStop = False
        Me.BFeed_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_16.Visible = False
        '
        'BFeed_111
        '
        Me.BFeed_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_111.Location = New System.Drawing.Point(999, 343)
        Me.BFeed_111.Name = "BFeed_111"
        Me.BFeed_111.ReadOnly = True
        Me.BFeed_111.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_111.TabIndex = 6091
        Me.BFeed_111.TabStop = False
        Me.BFeed_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_111.Visible = False
        '
        'BFeed_17
        '
        Me.BFeed_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_17.Location = New System.Drawing.Point(999, 384)
        Me.BFeed_17.Name = "BFeed_17"
        Me.BFeed_17.ReadOnly = True
        Me.BFeed_17.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_17.TabIndex = 6104
        Me.BFeed_17.TabStop = False
        Me.BFeed_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_17.Visible = False
        '
        'BFeed_18
        '
        Me.BFeed_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_18.Location = New System.Drawing.Point(999, 425)
        Me.BFeed_18.Name = "BFeed_18"
        Me.BFeed_18.ReadOnly = True
        Me.BFeed_18.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_18.TabIndex = 6117
        Me.BFeed_18.TabStop = False
        Me.BFeed_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_18.Visible = False
        '
        'BFeed_19
        '
        Me.BFeed_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_19.Location = New System.Drawing.Point(999, 466)
        Me.BFeed_19.Name = "BFeed_19"
        Me.BFeed_19.ReadOnly = True
        Me.BFeed_19.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_19.TabIndex = 6130
        Me.BFeed_19.TabStop = False
        Me.BFeed_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_19.Visible = False
        '
        'BFeed_110
        '
        Me.BFeed_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_110.Location = New System.Drawing.Point(999, 507)
        Me.BFeed_110.Name = "BFeed_110"
        Me.BFeed_110.ReadOnly = True
        Me.BFeed_110.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_110.TabIndex = 6143
        Me.BFeed_110.TabStop = False
        Me.BFeed_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_110.Visible = False
        '
        'BFeed_21
        '
        Me.BFeed_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_21.Location = New System.Drawing.Point(999, 672)
        Me.BFeed_21.Name = "BFeed_21"
        Me.BFeed_21.ReadOnly = True
        Me.BFeed_21.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_21.TabIndex = 6157
        Me.BFeed_21.TabStop = False
        Me.BFeed_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_21.Visible = False
        '
        'BFeed_23
        '
        Me.BFeed_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeed_23.Location = New System.Drawing.Point(999, 754)
        Me.BFeed_23.Name = "BFeed_23"
        Me.BFeed_23.ReadOnly = True
        Me.BFeed_23.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_23.TabIndex = 6183
        Me.BFeed_23.TabStop = False
        Me.BFeed_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_23.Visible = False
        '
        'BFeed_210
        '
        Me.BFeed_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_210.Location = New System.Drawing.Point(999, 795)
        Me.BFeed_210.Name = "BFeed_210"
        Me.BFeed_210.ReadOnly = True
        Me.BFeed_210.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_210.TabIndex = 6196
        Me.BFeed_210.TabStop = False
        Me.BFeed_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_210.Visible = False
        '
        'BFeed_211
        '
        Me.BFeed_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeed_211.Location = New System.Drawing.Point(999, 836)
        Me.BFeed_211.Name = "BFeed_211"
        Me.BFeed_211.ReadOnly = True
        Me.BFeed_211.Size = New System.Drawing.Size(44, 23)
        Me.BFeed_211.TabIndex = 6209
        Me.BFeed_211.TabStop = False
        Me.BFeed_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeed_211.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(1, 603)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label28, 2)
        Me.Label28.Size = New System.Drawing.Size(370, 60)
        Me.Label28.TabIndex = 294
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(1, 1180)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(370, 40)
        Me.Label77.TabIndex = 134
        Me.Label77.Text = "Total"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total_30
        '
        Me.Total_30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Total_30.Location = New System.Drawing.Point(375, 1188)
        Me.Total_30.Name = "Total_30"
        Me.Total_30.ReadOnly = True
        Me.Total_30.Size = New System.Drawing.Size(44, 23)
        Me.Total_30.TabIndex = 6253
        Me.Total_30.TabStop = False
        Me.Total_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label30, 12)
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(424, 1016)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label30, 5)
        Me.Label30.Size = New System.Drawing.Size(623, 204)
        Me.Label30.TabIndex = 295
        '
        'Cohort
        '
        Me.Cohort.AutoScroll = True
        Me.Cohort.Controls.Add(Me.ComboFollowupMonth)
        Me.Cohort.Controls.Add(Me.Label95)
        Me.Cohort.Controls.Add(Me.TableLayoutPanel4)
        Me.Cohort.Location = New System.Drawing.Point(4, 28)
        Me.Cohort.Name = "Cohort"
        Me.Cohort.Padding = New System.Windows.Forms.Padding(3)
        Me.Cohort.Size = New System.Drawing.Size(1477, 1260)
        Me.Cohort.TabIndex = 2
        Me.Cohort.Text = "Cohort"
        Me.Cohort.UseVisualStyleBackColor = True
        '
        'ComboFollowupMonth
        '
        Me.ComboFollowupMonth.DisplayMember = "1,2,3,4,5,6"
        Me.ComboFollowupMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFollowupMonth.FormattingEnabled = True
        Me.ComboFollowupMonth.Location = New System.Drawing.Point(429, 2)
        Me.ComboFollowupMonth.Name = "ComboFollowupMonth"
        Me.ComboFollowupMonth.Size = New System.Drawing.Size(208, 24)
        Me.ComboFollowupMonth.TabIndex = 24
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(328, 3)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(114, 18)
        Me.Label95.TabIndex = 13
        Me.Label95.Text = "Followup Month"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel11, 2, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel12, 3, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Label51, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label103, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.NumberCD4Followup_350, 3, 22)
        Me.TableLayoutPanel4.Controls.Add(Me.Label104, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.TIBase, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label107, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label106, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label108, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label105, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label109, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumberCD4Base_350, 3, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.OriginCohortFollowup, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.OriginCohortBase, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.DiedFollowup, 3, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.NumberCD4Followup, 2, 22)
        Me.TableLayoutPanel4.Controls.Add(Me.DiedBase, 2, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Origin1stlineBase, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.NumberCD4Base, 2, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.TOBase, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.StoppedFollowup, 3, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.StoppedBase, 2, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.TOFollowup, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NetCurrentFollowup, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Origin1stlineFollowup, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label64, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label65, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label66, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label84, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label85, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label86, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label87, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label88, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label89, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Label90, 1, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.TIFollowup, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Alternate1stlineBase, 2, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Alternate2ndlineBase, 2, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.LTFBase, 2, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Label93, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel6, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 1, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Label78, 2, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Label79, 1, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel10, 1, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Label92, 1, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.Label94, 1, 20)
        Me.TableLayoutPanel4.Controls.Add(Me.Alternate1stlineFollowup, 3, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Alternate2ndlineFollowup, 3, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.LTFfollowup, 3, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.WorkingBase, 2, 16)
        Me.TableLayoutPanel4.Controls.Add(Me.WorkingFollowup, 3, 16)
        Me.TableLayoutPanel4.Controls.Add(Me.AmbulatoryBase, 2, 17)
        Me.TableLayoutPanel4.Controls.Add(Me.AmbulatoryFollowup, 3, 17)
        Me.TableLayoutPanel4.Controls.Add(Me.BedriddenBase, 2, 18)
        Me.TableLayoutPanel4.Controls.Add(Me.BedriddenFollowup, 3, 18)
        Me.TableLayoutPanel4.Controls.Add(Me.Totalbase, 2, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.TotalFollowup, 3, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.ARVPickup, 3, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.Label70, 1, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.Label71, 2, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.NetCurrentBase, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel1, 3, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel2, 2, 14)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(2, 26)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 24
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(636, 660)
        Me.TableLayoutPanel4.TabIndex = 11
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.PercentBase, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(396, 369)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(114, 24)
        Me.TableLayoutPanel11.TabIndex = 6523
        '
        'PercentBase
        '
        Me.PercentBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PercentBase.BackColor = System.Drawing.SystemColors.Info
        Me.PercentBase.Enabled = False
        Me.PercentBase.Location = New System.Drawing.Point(28, 3)
        Me.PercentBase.Name = "PercentBase"
        Me.PercentBase.Size = New System.Drawing.Size(57, 22)
        Me.PercentBase.TabIndex = 6521
        Me.PercentBase.TabStop = False
        Me.PercentBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PercentFollowup, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(517, 369)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(114, 24)
        Me.TableLayoutPanel12.TabIndex = 6524
        '
        'PercentFollowup
        '
        Me.PercentFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PercentFollowup.BackColor = System.Drawing.SystemColors.Info
        Me.PercentFollowup.Enabled = False
        Me.PercentFollowup.Location = New System.Drawing.Point(28, 3)
        Me.PercentFollowup.Name = "PercentFollowup"
        Me.PercentFollowup.Size = New System.Drawing.Size(58, 22)
        Me.PercentFollowup.TabIndex = 6522
        Me.PercentFollowup.TabStop = False
        Me.PercentFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Location = New System.Drawing.Point(1, 272)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.TableLayoutPanel4.SetRowSpan(Me.Label51, 14)
        Me.Label51.Size = New System.Drawing.Size(40, 366)
        Me.Label51.TabIndex = 25
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Location = New System.Drawing.Point(4, 246)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(34, 25)
        Me.Label103.TabIndex = 19
        Me.Label103.Text = "J"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberCD4Followup_350
        '
        Me.NumberCD4Followup_350.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumberCD4Followup_350.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.NumberCD4Followup_350.Enabled = False
        Me.NumberCD4Followup_350.Location = New System.Drawing.Point(544, 613)
        Me.NumberCD4Followup_350.Name = "NumberCD4Followup_350"
        Me.NumberCD4Followup_350.Size = New System.Drawing.Size(59, 22)
        Me.NumberCD4Followup_350.TabIndex = 6526
        Me.NumberCD4Followup_350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberCD4Followup_350.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Location = New System.Drawing.Point(4, 220)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(34, 25)
        Me.Label104.TabIndex = 20
        Me.Label104.Text = "I"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TIBase
        '
        Me.TIBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TIBase.Enabled = False
        Me.TIBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIBase.Location = New System.Drawing.Point(431, 111)
        Me.TIBase.Name = "TIBase"
        Me.TIBase.Size = New System.Drawing.Size(44, 23)
        Me.TIBase.TabIndex = 6503
        Me.TIBase.Text = "x"
        Me.TIBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Location = New System.Drawing.Point(4, 194)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(34, 25)
        Me.Label107.TabIndex = 14
        Me.Label107.Text = "H"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Location = New System.Drawing.Point(4, 108)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(34, 25)
        Me.Label106.TabIndex = 16
        Me.Label106.Text = "TI"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Location = New System.Drawing.Point(4, 160)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 30)
        Me.Label108.TabIndex = 15
        Me.Label108.Text = "N"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Location = New System.Drawing.Point(4, 82)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(34, 25)
        Me.Label105.TabIndex = 17
        Me.Label105.Text = "G"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Location = New System.Drawing.Point(4, 134)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(34, 25)
        Me.Label109.TabIndex = 18
        Me.Label109.Text = "TO"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberCD4Base_350
        '
        Me.NumberCD4Base_350.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumberCD4Base_350.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.NumberCD4Base_350.Enabled = False
        Me.NumberCD4Base_350.Location = New System.Drawing.Point(549, 433)
        Me.NumberCD4Base_350.Name = "NumberCD4Base_350"
        Me.NumberCD4Base_350.Size = New System.Drawing.Size(50, 22)
        Me.NumberCD4Base_350.TabIndex = 6524
        Me.NumberCD4Base_350.TabStop = False
        Me.NumberCD4Base_350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberCD4Base_350.Visible = False
        '
        'OriginCohortFollowup
        '
        Me.OriginCohortFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OriginCohortFollowup.Enabled = False
        Me.OriginCohortFollowup.Location = New System.Drawing.Point(552, 85)
        Me.OriginCohortFollowup.Name = "OriginCohortFollowup"
        Me.OriginCohortFollowup.Size = New System.Drawing.Size(44, 22)
        Me.OriginCohortFollowup.TabIndex = 6502
        Me.OriginCohortFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OriginCohortBase
        '
        Me.OriginCohortBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OriginCohortBase.Location = New System.Drawing.Point(431, 85)
        Me.OriginCohortBase.Name = "OriginCohortBase"
        Me.OriginCohortBase.Size = New System.Drawing.Size(44, 22)
        Me.OriginCohortBase.TabIndex = 6501
        Me.OriginCohortBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DiedFollowup
        '
        Me.DiedFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DiedFollowup.Location = New System.Drawing.Point(552, 301)
        Me.DiedFollowup.Name = "DiedFollowup"
        Me.DiedFollowup.Size = New System.Drawing.Size(44, 22)
        Me.DiedFollowup.TabIndex = 6518
        Me.DiedFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberCD4Followup
        '
        Me.NumberCD4Followup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumberCD4Followup.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.NumberCD4Followup.Enabled = False
        Me.NumberCD4Followup.Location = New System.Drawing.Point(423, 613)
        Me.NumberCD4Followup.Name = "NumberCD4Followup"
        Me.NumberCD4Followup.Size = New System.Drawing.Size(59, 22)
        Me.NumberCD4Followup.TabIndex = 6525
        Me.NumberCD4Followup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberCD4Followup.Visible = False
        '
        'DiedBase
        '
        Me.DiedBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DiedBase.Enabled = False
        Me.DiedBase.Location = New System.Drawing.Point(431, 301)
        Me.DiedBase.Name = "DiedBase"
        Me.DiedBase.Size = New System.Drawing.Size(44, 22)
        Me.DiedBase.TabIndex = 6517
        Me.DiedBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Origin1stlineBase
        '
        Me.Origin1stlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Origin1stlineBase.Enabled = False
        Me.Origin1stlineBase.Location = New System.Drawing.Point(431, 197)
        Me.Origin1stlineBase.Name = "Origin1stlineBase"
        Me.Origin1stlineBase.Size = New System.Drawing.Size(44, 22)
        Me.Origin1stlineBase.TabIndex = 6509
        Me.Origin1stlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumberCD4Base
        '
        Me.NumberCD4Base.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumberCD4Base.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.NumberCD4Base.Enabled = False
        Me.NumberCD4Base.Location = New System.Drawing.Point(428, 433)
        Me.NumberCD4Base.Name = "NumberCD4Base"
        Me.NumberCD4Base.Size = New System.Drawing.Size(50, 22)
        Me.NumberCD4Base.TabIndex = 6523
        Me.NumberCD4Base.TabStop = False
        Me.NumberCD4Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberCD4Base.Visible = False
        '
        'TOBase
        '
        Me.TOBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TOBase.Enabled = False
        Me.TOBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOBase.Location = New System.Drawing.Point(431, 137)
        Me.TOBase.Name = "TOBase"
        Me.TOBase.Size = New System.Drawing.Size(44, 23)
        Me.TOBase.TabIndex = 6505
        Me.TOBase.Text = "x"
        Me.TOBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StoppedFollowup
        '
        Me.StoppedFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StoppedFollowup.Location = New System.Drawing.Point(552, 275)
        Me.StoppedFollowup.Name = "StoppedFollowup"
        Me.StoppedFollowup.Size = New System.Drawing.Size(44, 22)
        Me.StoppedFollowup.TabIndex = 6516
        Me.StoppedFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StoppedBase
        '
        Me.StoppedBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StoppedBase.Enabled = False
        Me.StoppedBase.Location = New System.Drawing.Point(431, 275)
        Me.StoppedBase.Name = "StoppedBase"
        Me.StoppedBase.Size = New System.Drawing.Size(44, 22)
        Me.StoppedBase.TabIndex = 6515
        Me.StoppedBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TOFollowup
        '
        Me.TOFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TOFollowup.Location = New System.Drawing.Point(552, 137)
        Me.TOFollowup.Name = "TOFollowup"
        Me.TOFollowup.Size = New System.Drawing.Size(44, 22)
        Me.TOFollowup.TabIndex = 6506
        Me.TOFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetCurrentFollowup
        '
        Me.NetCurrentFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetCurrentFollowup.Enabled = False
        Me.NetCurrentFollowup.Location = New System.Drawing.Point(551, 164)
        Me.NetCurrentFollowup.Name = "NetCurrentFollowup"
        Me.NetCurrentFollowup.Size = New System.Drawing.Size(45, 22)
        Me.NetCurrentFollowup.TabIndex = 6508
        Me.NetCurrentFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Origin1stlineFollowup
        '
        Me.Origin1stlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Origin1stlineFollowup.Location = New System.Drawing.Point(551, 197)
        Me.Origin1stlineFollowup.Name = "Origin1stlineFollowup"
        Me.Origin1stlineFollowup.Size = New System.Drawing.Size(45, 22)
        Me.Origin1stlineFollowup.TabIndex = 6510
        Me.Origin1stlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(45, 82)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(344, 25)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Started on ART in this clinic-original cohort"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label65.Location = New System.Drawing.Point(45, 108)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(344, 25)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "Transfers in                    Add +"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(45, 134)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(344, 25)
        Me.Label66.TabIndex = 5
        Me.Label66.Text = "Transfers out                 Subtract -"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label84.Location = New System.Drawing.Point(45, 160)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(344, 30)
        Me.Label84.TabIndex = 109
        Me.Label84.Text = "Net current cohort"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label85.Location = New System.Drawing.Point(45, 194)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(344, 25)
        Me.Label85.TabIndex = 134
        Me.Label85.Text = "On original 1st-line regimen"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label86.Location = New System.Drawing.Point(45, 220)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(344, 25)
        Me.Label86.TabIndex = 135
        Me.Label86.Text = "On alternate 1st-line regimen (substituted)"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(45, 246)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(344, 25)
        Me.Label87.TabIndex = 138
        Me.Label87.Text = "On alternate 2nd line or other regimen (switched)"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label88.Location = New System.Drawing.Point(45, 272)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(344, 25)
        Me.Label88.TabIndex = 137
        Me.Label88.Text = "Stopped"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(45, 298)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(344, 25)
        Me.Label89.TabIndex = 136
        Me.Label89.Text = "Died"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(45, 324)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(344, 25)
        Me.Label90.TabIndex = 139
        Me.Label90.Text = "Lost to follow-up"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIFollowup
        '
        Me.TIFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TIFollowup.Location = New System.Drawing.Point(551, 111)
        Me.TIFollowup.Name = "TIFollowup"
        Me.TIFollowup.Size = New System.Drawing.Size(45, 22)
        Me.TIFollowup.TabIndex = 6504
        Me.TIFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate1stlineBase
        '
        Me.Alternate1stlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate1stlineBase.Enabled = False
        Me.Alternate1stlineBase.Location = New System.Drawing.Point(430, 223)
        Me.Alternate1stlineBase.Name = "Alternate1stlineBase"
        Me.Alternate1stlineBase.Size = New System.Drawing.Size(45, 22)
        Me.Alternate1stlineBase.TabIndex = 6511
        Me.Alternate1stlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate2ndlineBase
        '
        Me.Alternate2ndlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate2ndlineBase.Enabled = False
        Me.Alternate2ndlineBase.Location = New System.Drawing.Point(431, 249)
        Me.Alternate2ndlineBase.Name = "Alternate2ndlineBase"
        Me.Alternate2ndlineBase.Size = New System.Drawing.Size(44, 22)
        Me.Alternate2ndlineBase.TabIndex = 6513
        Me.Alternate2ndlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LTFBase
        '
        Me.LTFBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LTFBase.Enabled = False
        Me.LTFBase.Location = New System.Drawing.Point(431, 327)
        Me.LTFBase.Name = "LTFBase"
        Me.LTFBase.Size = New System.Drawing.Size(44, 22)
        Me.LTFBase.TabIndex = 6519
        Me.LTFBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(45, 1)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(344, 80)
        Me.Label93.TabIndex = 245
        Me.Label93.Text = "For cohort starting ART by quarter/ year: at baseline then follow up results at, " & _
    "6, 12, 24, 36, 48, 60 or 72 months on ART"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label63, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(396, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.72973!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.27027!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(114, 74)
        Me.TableLayoutPanel5.TabIndex = 246
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(3, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 22)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Baseline results"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label69, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtQuarterBase, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.txtYearBase, 1, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(108, 46)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(3, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(48, 23)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Quarter"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Location = New System.Drawing.Point(3, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(48, 23)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Year"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuarterBase
        '
        Me.txtQuarterBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtQuarterBase.Enabled = False
        Me.txtQuarterBase.Location = New System.Drawing.Point(59, 3)
        Me.txtQuarterBase.Name = "txtQuarterBase"
        Me.txtQuarterBase.Size = New System.Drawing.Size(44, 22)
        Me.txtQuarterBase.TabIndex = 6501
        Me.txtQuarterBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYearBase
        '
        Me.txtYearBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtYearBase.Enabled = False
        Me.txtYearBase.Location = New System.Drawing.Point(59, 26)
        Me.txtYearBase.Name = "txtYearBase"
        Me.txtYearBase.Size = New System.Drawing.Size(44, 22)
        Me.txtYearBase.TabIndex = 6502
        Me.txtYearBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel8, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(517, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.72973!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.27027!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(114, 74)
        Me.TableLayoutPanel6.TabIndex = 247
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label72, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label73, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.txtYearFollowup, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.txtQuarterFollowup, 1, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(108, 46)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Location = New System.Drawing.Point(3, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(48, 23)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Quarter"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(3, 23)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(48, 23)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Year"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYearFollowup
        '
        Me.txtYearFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtYearFollowup.Enabled = False
        Me.txtYearFollowup.Location = New System.Drawing.Point(59, 26)
        Me.txtYearFollowup.Name = "txtYearFollowup"
        Me.txtYearFollowup.Size = New System.Drawing.Size(44, 22)
        Me.txtYearFollowup.TabIndex = 6504
        Me.txtYearFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtQuarterFollowup
        '
        Me.txtQuarterFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtQuarterFollowup.Enabled = False
        Me.txtQuarterFollowup.Location = New System.Drawing.Point(59, 3)
        Me.txtQuarterFollowup.Name = "txtQuarterFollowup"
        Me.txtQuarterFollowup.Size = New System.Drawing.Size(44, 22)
        Me.txtQuarterFollowup.TabIndex = 6503
        Me.txtQuarterFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(85, 22)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Follow up results"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 219.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label74, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label75, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(45, 353)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(344, 40)
        Me.TableLayoutPanel9.TabIndex = 248
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(3, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(213, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "Percentage of cohort alive and on ART"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(3, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(213, 20)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "[(H+I+J)/N* 100]"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label78, 2)
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Location = New System.Drawing.Point(396, 350)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(235, 15)
        Me.Label78.TabIndex = 249
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Location = New System.Drawing.Point(45, 397)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(344, 32)
        Me.Label79.TabIndex = 250
        Me.Label79.Text = "CD4 median or fraction > 200 [of those with available CD4] (optional)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 168.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label91, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label81, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label82, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label80, 0, 3)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(45, 433)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel10, 4)
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(344, 90)
        Me.TableLayoutPanel10.TabIndex = 251
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label91, 2)
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(3, 24)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(257, 24)
        Me.Label91.TabIndex = 3
        Me.Label91.Text = "Number Working      "
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label81, 2)
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(3, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(257, 24)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Functional status"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label82, 2)
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(3, 48)
        Me.Label82.Name = "Label82"
    End Sub

End Class
