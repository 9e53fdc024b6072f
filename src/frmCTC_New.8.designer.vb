Partial Class frmCTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(59, 164)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(459, 31)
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
        Me.Label84.Location = New System.Drawing.Point(59, 196)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(459, 37)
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
        Me.Label85.Location = New System.Drawing.Point(59, 237)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(459, 31)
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
        Me.Label86.Location = New System.Drawing.Point(59, 269)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(459, 31)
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
        Me.Label87.Location = New System.Drawing.Point(59, 301)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(459, 31)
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
        Me.Label88.Location = New System.Drawing.Point(59, 333)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(459, 31)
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
        Me.Label89.Location = New System.Drawing.Point(59, 365)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(459, 31)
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
        Me.Label90.Location = New System.Drawing.Point(59, 397)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(459, 31)
        Me.Label90.TabIndex = 139
        Me.Label90.Text = "Lost to follow-up"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIFollowup
        '
        Me.TIFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TIFollowup.Location = New System.Drawing.Point(734, 136)
        Me.TIFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TIFollowup.Name = "TIFollowup"
        Me.TIFollowup.Size = New System.Drawing.Size(59, 22)
        Me.TIFollowup.TabIndex = 6504
        Me.TIFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate1stlineBase
        '
        Me.Alternate1stlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate1stlineBase.Enabled = False
        Me.Alternate1stlineBase.Location = New System.Drawing.Point(573, 273)
        Me.Alternate1stlineBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Alternate1stlineBase.Name = "Alternate1stlineBase"
        Me.Alternate1stlineBase.Size = New System.Drawing.Size(59, 22)
        Me.Alternate1stlineBase.TabIndex = 6511
        Me.Alternate1stlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate2ndlineBase
        '
        Me.Alternate2ndlineBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate2ndlineBase.Enabled = False
        Me.Alternate2ndlineBase.Location = New System.Drawing.Point(574, 305)
        Me.Alternate2ndlineBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Alternate2ndlineBase.Name = "Alternate2ndlineBase"
        Me.Alternate2ndlineBase.Size = New System.Drawing.Size(57, 22)
        Me.Alternate2ndlineBase.TabIndex = 6513
        Me.Alternate2ndlineBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LTFBase
        '
        Me.LTFBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LTFBase.Enabled = False
        Me.LTFBase.Location = New System.Drawing.Point(574, 401)
        Me.LTFBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LTFBase.Name = "LTFBase"
        Me.LTFBase.Size = New System.Drawing.Size(57, 22)
        Me.LTFBase.TabIndex = 6519
        Me.LTFBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(59, 1)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(459, 98)
        Me.Label93.TabIndex = 245
        Me.Label93.Text = "For cohort starting ART by quarter/ year: at baseline then follow up results at, " &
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
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(527, 5)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.72973!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.27027!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(152, 90)
        Me.TableLayoutPanel5.TabIndex = 246
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(4, 0)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(130, 20)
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
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(4, 30)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(144, 56)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(4, 0)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 28)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Quarter"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Location = New System.Drawing.Point(4, 28)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 28)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Year"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuarterBase
        '
        Me.txtQuarterBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtQuarterBase.Enabled = False
        Me.txtQuarterBase.Location = New System.Drawing.Point(79, 4)
        Me.txtQuarterBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtQuarterBase.Name = "txtQuarterBase"
        Me.txtQuarterBase.Size = New System.Drawing.Size(57, 22)
        Me.txtQuarterBase.TabIndex = 6501
        Me.txtQuarterBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYearBase
        '
        Me.txtYearBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtYearBase.Enabled = False
        Me.txtYearBase.Location = New System.Drawing.Point(79, 32)
        Me.txtYearBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtYearBase.Name = "txtYearBase"
        Me.txtYearBase.Size = New System.Drawing.Size(57, 22)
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
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(688, 5)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.72973!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.27027!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(152, 90)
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
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(4, 30)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(144, 56)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Location = New System.Drawing.Point(4, 0)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 28)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Quarter"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(4, 28)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 28)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Year"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYearFollowup
        '
        Me.txtYearFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtYearFollowup.Enabled = False
        Me.txtYearFollowup.Location = New System.Drawing.Point(79, 32)
        Me.txtYearFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtYearFollowup.Name = "txtYearFollowup"
        Me.txtYearFollowup.Size = New System.Drawing.Size(57, 22)
        Me.txtYearFollowup.TabIndex = 6504
        Me.txtYearFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtQuarterFollowup
        '
        Me.txtQuarterFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtQuarterFollowup.Enabled = False
        Me.txtQuarterFollowup.Location = New System.Drawing.Point(79, 4)
        Me.txtQuarterFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtQuarterFollowup.Name = "txtQuarterFollowup"
        Me.txtQuarterFollowup.Size = New System.Drawing.Size(57, 22)
        Me.txtQuarterFollowup.TabIndex = 6503
        Me.txtQuarterFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(4, 0)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(136, 20)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Follow up results"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 292.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 167.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label74, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label75, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(59, 433)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(459, 48)
        Me.TableLayoutPanel9.TabIndex = 248
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(4, 0)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(284, 24)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "Percentage of cohort alive and on ART"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(4, 24)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(284, 24)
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
        Me.Label78.Location = New System.Drawing.Point(527, 429)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(313, 18)
        Me.Label78.TabIndex = 249
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Location = New System.Drawing.Point(59, 486)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(459, 39)
        Me.Label79.TabIndex = 250
        Me.Label79.Text = "CD4 median or fraction > 200 [of those with available CD4] (optional)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 224.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 108.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label91, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label81, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label82, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label80, 0, 3)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(59, 530)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel10, 4)
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(459, 110)
        Me.TableLayoutPanel10.TabIndex = 251
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label91, 2)
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 30)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(343, 30)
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
        Me.Label81.Location = New System.Drawing.Point(4, 0)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(343, 30)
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
        Me.Label82.Location = New System.Drawing.Point(4, 60)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(343, 30)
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
        Me.Label80.Location = New System.Drawing.Point(4, 90)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(343, 30)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Number Bedridden "
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(59, 645)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(459, 31)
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
        Me.Label94.Location = New System.Drawing.Point(59, 677)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(781, 31)
        Me.Label94.TabIndex = 253
        Me.Label94.Text = "Fill in the underneath box only when a cohort is 6 or 12 months"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Alternate1stlineFollowup
        '
        Me.Alternate1stlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate1stlineFollowup.Location = New System.Drawing.Point(734, 273)
        Me.Alternate1stlineFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Alternate1stlineFollowup.Name = "Alternate1stlineFollowup"
        Me.Alternate1stlineFollowup.Size = New System.Drawing.Size(59, 22)
        Me.Alternate1stlineFollowup.TabIndex = 6512
        Me.Alternate1stlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alternate2ndlineFollowup
        '
        Me.Alternate2ndlineFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Alternate2ndlineFollowup.Location = New System.Drawing.Point(735, 305)
        Me.Alternate2ndlineFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Alternate2ndlineFollowup.Name = "Alternate2ndlineFollowup"
        Me.Alternate2ndlineFollowup.Size = New System.Drawing.Size(57, 22)
        Me.Alternate2ndlineFollowup.TabIndex = 6514
        Me.Alternate2ndlineFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LTFfollowup
        '
        Me.LTFfollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LTFfollowup.Location = New System.Drawing.Point(735, 401)
        Me.LTFfollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LTFfollowup.Name = "LTFfollowup"
        Me.LTFfollowup.Size = New System.Drawing.Size(57, 22)
        Me.LTFfollowup.TabIndex = 6520
        Me.LTFfollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkingBase
        '
        Me.WorkingBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WorkingBase.Location = New System.Drawing.Point(574, 553)
        Me.WorkingBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WorkingBase.Name = "WorkingBase"
        Me.WorkingBase.Size = New System.Drawing.Size(57, 22)
        Me.WorkingBase.TabIndex = 6527
        Me.WorkingBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkingFollowup
        '
        Me.WorkingFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WorkingFollowup.Location = New System.Drawing.Point(735, 553)
        Me.WorkingFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WorkingFollowup.Name = "WorkingFollowup"
        Me.WorkingFollowup.Size = New System.Drawing.Size(57, 22)
        Me.WorkingFollowup.TabIndex = 6528
        Me.WorkingFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmbulatoryBase
        '
        Me.AmbulatoryBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AmbulatoryBase.Location = New System.Drawing.Point(574, 585)
        Me.AmbulatoryBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AmbulatoryBase.Name = "AmbulatoryBase"
        Me.AmbulatoryBase.Size = New System.Drawing.Size(57, 22)
        Me.AmbulatoryBase.TabIndex = 6529
        Me.AmbulatoryBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmbulatoryFollowup
        '
        Me.AmbulatoryFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AmbulatoryFollowup.Location = New System.Drawing.Point(735, 585)
        Me.AmbulatoryFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AmbulatoryFollowup.Name = "AmbulatoryFollowup"
        Me.AmbulatoryFollowup.Size = New System.Drawing.Size(57, 22)
        Me.AmbulatoryFollowup.TabIndex = 6530
        Me.AmbulatoryFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BedriddenBase
        '
        Me.BedriddenBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BedriddenBase.Location = New System.Drawing.Point(574, 617)
        Me.BedriddenBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BedriddenBase.Name = "BedriddenBase"
        Me.BedriddenBase.Size = New System.Drawing.Size(57, 22)
        Me.BedriddenBase.TabIndex = 6531
        Me.BedriddenBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BedriddenFollowup
        '
        Me.BedriddenFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BedriddenFollowup.Location = New System.Drawing.Point(735, 617)
        Me.BedriddenFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BedriddenFollowup.Name = "BedriddenFollowup"
        Me.BedriddenFollowup.Size = New System.Drawing.Size(57, 22)
        Me.BedriddenFollowup.TabIndex = 6532
        Me.BedriddenFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Totalbase
        '
        Me.Totalbase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Totalbase.BackColor = System.Drawing.SystemColors.Info
        Me.Totalbase.Location = New System.Drawing.Point(573, 649)
        Me.Totalbase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Totalbase.Name = "Totalbase"
        Me.Totalbase.ReadOnly = True
        Me.Totalbase.Size = New System.Drawing.Size(59, 22)
        Me.Totalbase.TabIndex = 6533
        Me.Totalbase.TabStop = False
        Me.Totalbase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalFollowup
        '
        Me.TotalFollowup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFollowup.BackColor = System.Drawing.SystemColors.Info
        Me.TotalFollowup.Location = New System.Drawing.Point(735, 649)
        Me.TotalFollowup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalFollowup.Name = "TotalFollowup"
        Me.TotalFollowup.ReadOnly = True
        Me.TotalFollowup.Size = New System.Drawing.Size(57, 22)
        Me.TotalFollowup.TabIndex = 6534
        Me.TotalFollowup.TabStop = False
        Me.TotalFollowup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ARVPickup
        '
        Me.ARVPickup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ARVPickup.Location = New System.Drawing.Point(735, 716)
        Me.ARVPickup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ARVPickup.Name = "ARVPickup"
        Me.ARVPickup.Size = New System.Drawing.Size(57, 22)
        Me.ARVPickup.TabIndex = 6535
        Me.ARVPickup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(59, 709)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(459, 37)
        Me.Label70.TabIndex = 267
        Me.Label70.Text = "Number of persons who picked up ARV's each month for 6 or 12 months"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Location = New System.Drawing.Point(527, 709)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(152, 37)
        Me.Label71.TabIndex = 268
        Me.Label71.Text = "X"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NetCurrentBase
        '
        Me.NetCurrentBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetCurrentBase.BackColor = System.Drawing.SystemColors.Info
        Me.NetCurrentBase.Enabled = False
        Me.NetCurrentBase.Location = New System.Drawing.Point(574, 203)
        Me.NetCurrentBase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NetCurrentBase.Name = "NetCurrentBase"
        Me.NetCurrentBase.Size = New System.Drawing.Size(57, 22)
        Me.NetCurrentBase.TabIndex = 6507
        Me.NetCurrentBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CD4Followup, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(688, 490)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(152, 31)
        Me.TableLayoutPanel1.TabIndex = 6524
        '
        'CD4Followup
        '
        Me.CD4Followup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CD4Followup.Location = New System.Drawing.Point(37, 4)
        Me.CD4Followup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CD4Followup.Name = "CD4Followup"
        Me.CD4Followup.Size = New System.Drawing.Size(77, 22)
        Me.CD4Followup.TabIndex = 6524
        Me.CD4Followup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.CD4Base, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(527, 490)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(152, 31)
        Me.TableLayoutPanel2.TabIndex = 6523
        '
        'CD4Base
        '
        Me.CD4Base.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CD4Base.Location = New System.Drawing.Point(37, 4)
        Me.CD4Base.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CD4Base.Name = "CD4Base"
        Me.CD4Base.Size = New System.Drawing.Size(77, 22)
        Me.CD4Base.TabIndex = 6523
        Me.CD4Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M50Plus_111
        '
        Me.M50Plus_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_111.BackColor = System.Drawing.SystemColors.Window
        Me.M50Plus_111.Location = New System.Drawing.Point(1120, 422)
        Me.M50Plus_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.M50Plus_111.Name = "M50Plus_111"
        Me.M50Plus_111.Size = New System.Drawing.Size(59, 23)
        Me.M50Plus_111.TabIndex = 7093
        Me.M50Plus_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalF_111
        '
        Me.TotalF_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalF_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalF_111.Location = New System.Drawing.Point(1189, 422)
        Me.TotalF_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalF_111.Name = "TotalF_111"
        Me.TotalF_111.ReadOnly = True
        Me.TotalF_111.Size = New System.Drawing.Size(59, 23)
        Me.TotalF_111.TabIndex = 6085
        Me.TotalF_111.TabStop = False
        Me.TotalF_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLT1N_111
        '
        Me.FLT1N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_111.BackColor = System.Drawing.SystemColors.Window
        Me.FLT1N_111.Location = New System.Drawing.Point(1258, 422)
        Me.FLT1N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FLT1N_111.Name = "FLT1N_111"
        Me.FLT1N_111.Size = New System.Drawing.Size(59, 23)
        Me.FLT1N_111.TabIndex = 7094
        Me.FLT1N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1to4N_111
        '
        Me.F1to4N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_111.BackColor = System.Drawing.SystemColors.Window
        Me.F1to4N_111.Location = New System.Drawing.Point(1327, 422)
        Me.F1to4N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F1to4N_111.Name = "F1to4N_111"
        Me.F1to4N_111.Size = New System.Drawing.Size(59, 23)
        Me.F1to4N_111.TabIndex = 7095
        Me.F1to4N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F5to9N_111
        '
        Me.F5to9N_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_111.BackColor = System.Drawing.SystemColors.Window
        Me.F5to9N_111.Location = New System.Drawing.Point(1396, 422)
        Me.F5to9N_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F5to9N_111.Name = "F5to9N_111"
        Me.F5to9N_111.Size = New System.Drawing.Size(59, 23)
        Me.F5to9N_111.TabIndex = 7096
        Me.F5to9N_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F50Plus_111
        '
        Me.F50Plus_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_111.BackColor = System.Drawing.SystemColors.Window
        Me.F50Plus_111.Location = New System.Drawing.Point(1742, 422)
        Me.F50Plus_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.F50Plus_111.Name = "F50Plus_111"
        Me.F50Plus_111.Size = New System.Drawing.Size(57, 23)
        Me.F50Plus_111.TabIndex = 7101
        Me.F50Plus_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_17
        '
        Me.PregN_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_17.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_17.Location = New System.Drawing.Point(1811, 472)
        Me.PregN_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_17.Name = "PregN_17"
        Me.PregN_17.Size = New System.Drawing.Size(57, 23)
        Me.PregN_17.TabIndex = 7119
        Me.PregN_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PregN_111
        '
        Me.PregN_111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_111.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_111.Location = New System.Drawing.Point(1811, 422)
        Me.PregN_111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PregN_111.Name = "PregN_111"
        Me.PregN_111.Size = New System.Drawing.Size(57, 23)
        Me.PregN_111.TabIndex = 7102
        Me.PregN_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 409)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(485, 49)
        Me.Label26.TabIndex = 293
        Me.Label26.Text = "1.11 Number of persons who started on Isoniazid Preventive Therapy (IPT) during t" &
    "he reporting quarter (Pre ART and ART) (subset of received care)"
        '
        'BFeedN_11
        '
        Me.BFeedN_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_11.Location = New System.Drawing.Point(1882, 122)
        Me.BFeedN_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BFeedN_11.Name = "BFeedN_11"
        Me.BFeedN_11.ReadOnly = True
        Me.BFeedN_11.Size = New System.Drawing.Size(57, 23)
        Me.BFeedN_11.TabIndex = 6013
        Me.BFeedN_11.TabStop = False
        Me.BFeedN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_11.Visible = False
        '
        'BFeedN_12
        '
        Me.BFeedN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_12.Location = New System.Drawing.Point(1882, 172)
        Me.BFeedN_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BFeedN_12.Name = "BFeedN_12"
        Me.BFeedN_12.ReadOnly = True
        Me.BFeedN_12.Size = New System.Drawing.Size(57, 23)
        Me.BFeedN_12.TabIndex = 6026
        Me.BFeedN_12.TabStop = False
        Me.BFeedN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_12.Visible = False
        '
        'Cohort
        '
        Me.Cohort.AutoScroll = True
        Me.Cohort.Controls.Add(Me.ComboFollowupMonth)
        Me.Cohort.Controls.Add(Me.Label95)
        Me.Cohort.Controls.Add(Me.TableLayoutPanel4)
        Me.Cohort.Location = New System.Drawing.Point(4, 28)
        Me.Cohort.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cohort.Name = "Cohort"
        Me.Cohort.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cohort.Size = New System.Drawing.Size(1973, 1519)
        Me.Cohort.TabIndex = 2
        Me.Cohort.Text = "Cohort"
        Me.Cohort.UseVisualStyleBackColor = True
        '
        'ComboFollowupMonth
        '
        Me.ComboFollowupMonth.DisplayMember = "1,2,3,4,5,6"
        Me.ComboFollowupMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFollowupMonth.FormattingEnabled = True
        Me.ComboFollowupMonth.Location = New System.Drawing.Point(728, 2)
        Me.ComboFollowupMonth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboFollowupMonth.Name = "ComboFollowupMonth"
        Me.ComboFollowupMonth.Size = New System.Drawing.Size(121, 24)
        Me.ComboFollowupMonth.TabIndex = 24
        '
        'Num_M5to14
        '
        Me.Num_M5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Num_M5to14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_M5to14.Location = New System.Drawing.Point(623, 94)
        Me.Num_M5to14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_M5to14.Name = "Num_M5to14"
        Me.Num_M5to14.Size = New System.Drawing.Size(71, 26)
        Me.Num_M5to14.TabIndex = 9502
        Me.Num_M5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BFeedN_13
        '
        Me.BFeedN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFeedN_13.Location = New System.Drawing.Point(1882, 222)
        Me.BFeedN_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BFeedN_13.Name = "BFeedN_13"
        Me.BFeedN_13.ReadOnly = True
        Me.BFeedN_13.Size = New System.Drawing.Size(57, 23)
        Me.BFeedN_13.TabIndex = 6039
        Me.BFeedN_13.TabStop = False
        Me.BFeedN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BFeedN_13.Visible = False
        '
        'cmdCTC2
        '
        Me.cmdCTC2.Location = New System.Drawing.Point(12, 28)
        Me.cmdCTC2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdCTC2.Name = "cmdCTC2"
        Me.cmdCTC2.Size = New System.Drawing.Size(136, 60)
        Me.cmdCTC2.TabIndex = 6
        Me.cmdCTC2.Text = "CTC2"
        Me.cmdCTC2.UseVisualStyleBackColor = True
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(248, 60)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(39, 15)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(248, 26)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(39, 15)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 53)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(160, 26)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(87, 17)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 57)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 17)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 90)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.ComboYear.Location = New System.Drawing.Point(84, 59)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(113, 26)
        Me.ComboYear.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 64)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 26)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Quarter"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(344, 17)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(89, 18)
        Me.Label110.TabIndex = 22
        Me.Label110.Text = "Facility Type"
        '
        'ComboCTCType
        '
        Me.ComboCTCType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCTCType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCTCType.FormattingEnabled = True
        Me.ComboCTCType.Items.AddRange(New Object() {"Main CTC", "Option B+"})
        Me.ComboCTCType.Location = New System.Drawing.Point(443, 12)
        Me.ComboCTCType.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboCTCType.Name = "ComboCTCType"
        Me.ComboCTCType.Size = New System.Drawing.Size(197, 26)
        Me.ComboCTCType.TabIndex = 21
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(344, 80)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(72, 17)
        Me.Label102.TabIndex = 20
        Me.Label102.Text = "CTC Code"
        '
        'txtCTCID
        '
        Me.txtCTCID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtCTCID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCTCID.Enabled = False
        Me.txtCTCID.Location = New System.Drawing.Point(425, 79)
        Me.txtCTCID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCTCID.Name = "txtCTCID"
        Me.txtCTCID.Size = New System.Drawing.Size(64, 15)
        Me.txtCTCID.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(739, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(213, 96)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.ComboCTCType)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.txtCTCID)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Location = New System.Drawing.Point(3, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1410, 102)
        Me.Panel3.TabIndex = 27
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdCTC2)
        Me.GroupBox1.Location = New System.Drawing.Point(1041, -1)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(156, 96)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operation"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(345, 53)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 18)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Facility"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(647, 54)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(409, 48)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(3, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1985, 1681)
        Me.Panel1.TabIndex = 6
    End Sub
End Class
