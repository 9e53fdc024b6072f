Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TVSMLT1
        '
        Me.TVSMLT1.MaxLength = 20
        Me.TVSMLT1.Name = "TVSMLT1"
        Me.TVSMLT1.Size = New System.Drawing.Size(71, 22)
        Me.TVSMLT1.TabIndex = 10003
        Me.TVSMLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSLT1
        '
        Me.RVSLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSLT1.BackColor = System.Drawing.SystemColors.Info
        Me.RVSLT1.Enabled = False
        Me.RVSLT1.Location = New System.Drawing.Point(331, 148)
        Me.RVSLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.RVSLT1.MaxLength = 20
        Me.RVSLT1.Name = "RVSLT1"
        Me.RVSLT1.Size = New System.Drawing.Size(71, 22)
        Me.RVSLT1.TabIndex = 3910
        Me.RVSLT1.TabStop = False
        Me.RVSLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFLT1
        '
        Me.RVSFLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSFLT1.Location = New System.Drawing.Point(249, 148)
        Me.RVSFLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.RVSFLT1.MaxLength = 20
        Me.RVSFLT1.Name = "RVSFLT1"
        Me.RVSFLT1.Size = New System.Drawing.Size(71, 22)
        Me.RVSFLT1.TabIndex = 10002
        Me.RVSFLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSMLT1
        '
        Me.RVSMLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSMLT1.Location = New System.Drawing.Point(167, 148)
        Me.RVSMLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.RVSMLT1.MaxLength = 20
        Me.RVSMLT1.Name = "RVSMLT1"
        Me.RVSMLT1.Size = New System.Drawing.Size(71, 22)
        Me.RVSMLT1.TabIndex = 10001
        Me.RVSMLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(1245, 52)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label112, 2)
        Me.Label112.Size = New System.Drawing.Size(81, 75)
        Me.Label112.TabIndex = 3907
        Me.Label112.Text = "Total"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(654, 52)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label111, 2)
        Me.Label111.Size = New System.Drawing.Size(81, 75)
        Me.Label111.TabIndex = 3906
        Me.Label111.Text = "Total"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label102, 3)
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(753, 52)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(245, 37)
        Me.Label102.TabIndex = 3895
        Me.Label102.Text = "Routine"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(5, 1)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(135, 50)
        Me.Label82.TabIndex = 3886
        Me.Label82.Text = "Indicator"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label84, 3)
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(999, 52)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(245, 37)
        Me.Label84.TabIndex = 3876
        Me.Label84.Text = "Targeted"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(5, 52)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(135, 37)
        Me.Label77.TabIndex = 3869
        Me.Label77.Text = "Test Indication"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(5, 141)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(135, 37)
        Me.Label57.TabIndex = 3858
        Me.Label57.Text = "<1 year"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 179)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(135, 37)
        Me.Label58.TabIndex = 3859
        Me.Label58.Text = "1-4 years"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(5, 217)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(135, 37)
        Me.Label59.TabIndex = 3860
        Me.Label59.Text = "5-9 years"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(5, 255)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(135, 37)
        Me.Label60.TabIndex = 3861
        Me.Label60.Text = "10-14 years"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(5, 293)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(135, 37)
        Me.Label61.TabIndex = 3862
        Me.Label61.Text = "15-19 years"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(5, 331)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(135, 37)
        Me.Label62.TabIndex = 3863
        Me.Label62.Text = "20-24 years"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(5, 369)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(135, 37)
        Me.Label64.TabIndex = 3864
        Me.Label64.Text = "25-29 years"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 407)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(135, 37)
        Me.Label66.TabIndex = 3865
        Me.Label66.Text = "30-34 years"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(5, 445)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(135, 39)
        Me.Label68.TabIndex = 3866
        Me.Label68.Text = "35-39 years"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(5, 485)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(135, 34)
        Me.Label75.TabIndex = 3867
        Me.Label75.Text = "40-44 years"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(5, 520)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(135, 37)
        Me.Label76.TabIndex = 3868
        Me.Label76.Text = "45-49 years"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(5, 558)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(135, 37)
        Me.Label78.TabIndex = 3870
        Me.Label78.Text = "50+ years"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(5, 596)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(135, 37)
        Me.Label79.TabIndex = 3871
        Me.Label79.Text = "Pregnant"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(5, 634)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(135, 37)
        Me.Label80.TabIndex = 3872
        Me.Label80.Text = "Breastfeeding"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(5, 672)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(135, 37)
        Me.Label81.TabIndex = 3873
        Me.Label81.Text = "Total"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label86, 3)
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(162, 52)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(245, 37)
        Me.Label86.TabIndex = 3878
        Me.Label86.Text = "Routine"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label83, 3)
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(408, 52)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(245, 37)
        Me.Label83.TabIndex = 3875
        Me.Label83.Text = "Targeted"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label87, 7)
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(166, 1)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(565, 50)
        Me.Label87.TabIndex = 3879
        Me.Label87.Text = " [Num] Number of viral load tests from adult and pediatric ART patients conducted" &
    " in the past 12 months with a viral load <1,000 copies/ml"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(166, 90)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(73, 37)
        Me.Label90.TabIndex = 3882
        Me.Label90.Text = "Male"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(248, 90)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(73, 37)
        Me.Label89.TabIndex = 3881
        Me.Label89.Text = "Female"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(412, 90)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(73, 37)
        Me.Label104.TabIndex = 3897
        Me.Label104.Text = "Male"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(494, 90)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(73, 37)
        Me.Label105.TabIndex = 3898
        Me.Label105.Text = "Female"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(757, 90)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(73, 37)
        Me.Label106.TabIndex = 3899
        Me.Label106.Text = "Male"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(839, 90)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(73, 37)
        Me.Label91.TabIndex = 3883
        Me.Label91.Text = "Female"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(1003, 90)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(73, 37)
        Me.Label92.TabIndex = 3884
        Me.Label92.Text = "Male"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(1085, 90)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(73, 37)
        Me.Label93.TabIndex = 3885
        Me.Label93.Text = "Female"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(5, 90)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(135, 37)
        Me.Label94.TabIndex = 3887
        Me.Label94.Text = "Age   /    Sex"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label88, 7)
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(757, 1)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(565, 50)
        Me.Label88.TabIndex = 3880
        Me.Label88.Text = "[Denom] Number of viral load tests performed from adults and children on ART with" &
    "in the current reporting period"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(736, 1)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label97, 20)
        Me.Label97.Size = New System.Drawing.Size(16, 752)
        Me.Label97.TabIndex = 3890
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(330, 90)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(73, 37)
        Me.Label95.TabIndex = 3888
        Me.Label95.Text = "Total"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(576, 90)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(73, 37)
        Me.Label96.TabIndex = 3889
        Me.Label96.Text = "Total"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(921, 90)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(73, 37)
        Me.Label98.TabIndex = 3891
        Me.Label98.Text = "Total"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(1167, 90)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(73, 37)
        Me.Label99.TabIndex = 3892
        Me.Label99.Text = "Total"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(5, 710)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(118, 20)
        Me.Label100.TabIndex = 3893
        Me.Label100.Text = "% Suppressed"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(1344, 1)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label103, 3)
        Me.Label103.Size = New System.Drawing.Size(132, 126)
        Me.Label103.TabIndex = 3896
        Me.Label103.Text = "% Suppressed"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Location = New System.Drawing.Point(145, 1)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label107, 20)
        Me.Label107.Size = New System.Drawing.Size(16, 752)
        Me.Label107.TabIndex = 3900
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Location = New System.Drawing.Point(1327, 1)
        Me.Label108.Margin = New System.Windows.Forms.Padding(0)
        Me.Label108.Name = "Label108"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label108, 20)
        Me.Label108.Size = New System.Drawing.Size(16, 752)
        Me.Label108.TabIndex = 3901
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label101, 7)
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Location = New System.Drawing.Point(753, 128)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(573, 12)
        Me.Label101.TabIndex = 3903
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label85, 7)
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Location = New System.Drawing.Point(162, 128)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(573, 12)
        Me.Label85.TabIndex = 3902
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Location = New System.Drawing.Point(1, 128)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(143, 12)
        Me.Label109.TabIndex = 3904
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Location = New System.Drawing.Point(1344, 128)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(132, 12)
        Me.Label110.TabIndex = 3905
        '
        'TVTM25to29
        '
        Me.TVTM25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM25to29.Location = New System.Drawing.Point(1004, 376)
        Me.TVTM25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTM25to29.MaxLength = 20
        Me.TVTM25to29.Name = "TVTM25to29"
        Me.TVTM25to29.Size = New System.Drawing.Size(71, 22)
        Me.TVTM25to29.TabIndex = 10055
        Me.TVTM25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF25to29
        '
        Me.TVTF25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF25to29.Location = New System.Drawing.Point(1086, 376)
        Me.TVTF25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTF25to29.MaxLength = 20
        Me.TVTF25to29.Name = "TVTF25to29"
        Me.TVTF25to29.Size = New System.Drawing.Size(71, 22)
        Me.TVTF25to29.TabIndex = 10056
        Me.TVTF25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM20to24
        '
        Me.TVTM20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM20to24.Location = New System.Drawing.Point(1004, 338)
        Me.TVTM20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTM20to24.MaxLength = 20
        Me.TVTM20to24.Name = "TVTM20to24"
        Me.TVTM20to24.Size = New System.Drawing.Size(71, 22)
        Me.TVTM20to24.TabIndex = 10047
        Me.TVTM20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF20to24
        '
        Me.TVTF20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF20to24.Location = New System.Drawing.Point(1086, 338)
        Me.TVTF20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTF20to24.MaxLength = 20
        Me.TVTF20to24.Name = "TVTF20to24"
        Me.TVTF20to24.Size = New System.Drawing.Size(71, 22)
        Me.TVTF20to24.TabIndex = 10048
        Me.TVTF20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM15to19
        '
        Me.TVTM15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM15to19.Location = New System.Drawing.Point(1004, 300)
        Me.TVTM15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTM15to19.MaxLength = 20
        Me.TVTM15to19.Name = "TVTM15to19"
        Me.TVTM15to19.Size = New System.Drawing.Size(71, 22)
        Me.TVTM15to19.TabIndex = 10039
        Me.TVTM15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF15to19
        '
        Me.TVTF15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF15to19.Location = New System.Drawing.Point(1086, 300)
        Me.TVTF15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTF15to19.MaxLength = 20
        Me.TVTF15to19.Name = "TVTF15to19"
        Me.TVTF15to19.Size = New System.Drawing.Size(71, 22)
        Me.TVTF15to19.TabIndex = 10040
        Me.TVTF15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM10to14
        '
        Me.TVTM10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM10to14.Location = New System.Drawing.Point(1004, 262)
        Me.TVTM10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTM10to14.MaxLength = 20
        Me.TVTM10to14.Name = "TVTM10to14"
        Me.TVTM10to14.Size = New System.Drawing.Size(71, 22)
        Me.TVTM10to14.TabIndex = 10031
        Me.TVTM10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF10to14
        '
        Me.TVTF10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF10to14.Location = New System.Drawing.Point(1086, 262)
        Me.TVTF10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTF10to14.MaxLength = 20
        Me.TVTF10to14.Name = "TVTF10to14"
        Me.TVTF10to14.Size = New System.Drawing.Size(71, 22)
        Me.TVTF10to14.TabIndex = 10032
        Me.TVTF10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM1to4
        '
        Me.TVTM1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTM1to4.Location = New System.Drawing.Point(1004, 186)
        Me.TVTM1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTM1to4.MaxLength = 20
        Me.TVTM1to4.Name = "TVTM1to4"
        Me.TVTM1to4.Size = New System.Drawing.Size(71, 22)
        Me.TVTM1to4.TabIndex = 10015
        Me.TVTM1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF1to4
        '
        Me.TVTF1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTF1to4.Location = New System.Drawing.Point(1086, 186)
        Me.TVTF1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTF1to4.MaxLength = 20
        Me.TVTF1to4.Name = "TVTF1to4"
        Me.TVTF1to4.Size = New System.Drawing.Size(71, 22)
        Me.TVTF1to4.TabIndex = 10016
        Me.TVTF1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ViralLoad1
        '
        Me.ViralLoad1.Controls.Add(Me.TableLayoutPanel1)
        Me.ViralLoad1.Location = New System.Drawing.Point(4, 28)
        Me.ViralLoad1.Margin = New System.Windows.Forms.Padding(4)
        Me.ViralLoad1.Name = "ViralLoad1"
        Me.ViralLoad1.Padding = New System.Windows.Forms.Padding(4)
        Me.ViralLoad1.Size = New System.Drawing.Size(1484, 807)
        Me.ViralLoad1.TabIndex = 2
        Me.ViralLoad1.Text = "Viral Load_Old"
        Me.ViralLoad1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 18
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label56, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VTTotal, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTF20Plus, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTF15to19, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTM1to4, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTMLT1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTFLT1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTMTotal, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTF1to4, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTF5to14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTFTotal, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTM5to14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTM20Plus, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTM15to19, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTBreast, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTPreg, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 12, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 13, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 14, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label49, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 16, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label50, 17, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VSM1to4, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSM5to14, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSM15to19, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSM20Plus, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSFTotal, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSFLT1, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSF1to4, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSF5to14, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSF15to19, 11, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSF20Plus, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSPreg, 13, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSBreast, 14, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSTarg, 16, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSRM, 17, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label51, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.VSMLT1, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSMTotal, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VSTotal, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VTTarg, 16, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VTRM, 17, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 15, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label52, 15, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label53, 15, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label54, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label55, 0, 0)
        Me.TableLayoutPanel1.Enabled = False
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 6)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1468, 268)
        Me.TableLayoutPanel1.TabIndex = 141
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(86, 45)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(72, 43)
        Me.Label56.TabIndex = 143
        Me.Label56.Text = "Total"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VTTotal
        '
        Me.VTTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VTTotal.Location = New System.Drawing.Point(5, 233)
        Me.VTTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VTTotal.MaxLength = 20
        Me.VTTotal.Name = "VTTotal"
        Me.VTTotal.ReadOnly = True
        Me.VTTotal.Size = New System.Drawing.Size(71, 22)
        Me.VTTotal.TabIndex = 4
        Me.VTTotal.TabStop = False
        Me.VTTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTF20Plus
        '
        Me.VTF20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTF20Plus.Location = New System.Drawing.Point(977, 233)
        Me.VTF20Plus.Margin = New System.Windows.Forms.Padding(4)
        Me.VTF20Plus.MaxLength = 20
        Me.VTF20Plus.Name = "VTF20Plus"
        Me.VTF20Plus.Size = New System.Drawing.Size(71, 22)
        Me.VTF20Plus.TabIndex = 3894
        Me.VTF20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTF15to19
        '
        Me.VTF15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTF15to19.Location = New System.Drawing.Point(896, 233)
        Me.VTF15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.VTF15to19.MaxLength = 20
        Me.VTF15to19.Name = "VTF15to19"
        Me.VTF15to19.Size = New System.Drawing.Size(71, 22)
        Me.VTF15to19.TabIndex = 3893
        Me.VTF15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTM1to4
        '
        Me.VTM1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTM1to4.Location = New System.Drawing.Point(248, 233)
        Me.VTM1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.VTM1to4.MaxLength = 20
        Me.VTM1to4.Name = "VTM1to4"
        Me.VTM1to4.Size = New System.Drawing.Size(71, 22)
        Me.VTM1to4.TabIndex = 3886
        Me.VTM1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTMLT1
        '
        Me.VTMLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTMLT1.Location = New System.Drawing.Point(167, 233)
        Me.VTMLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.VTMLT1.MaxLength = 20
        Me.VTMLT1.Name = "VTMLT1"
        Me.VTMLT1.Size = New System.Drawing.Size(71, 22)
        Me.VTMLT1.TabIndex = 3885
        Me.VTMLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTFLT1
        '
        Me.VTFLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTFLT1.Location = New System.Drawing.Point(653, 233)
        Me.VTFLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.VTFLT1.MaxLength = 20
        Me.VTFLT1.Name = "VTFLT1"
        Me.VTFLT1.Size = New System.Drawing.Size(71, 22)
        Me.VTFLT1.TabIndex = 3890
        Me.VTFLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTMTotal
        '
        Me.VTMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTMTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VTMTotal.Location = New System.Drawing.Point(86, 233)
        Me.VTMTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VTMTotal.MaxLength = 20
        Me.VTMTotal.Name = "VTMTotal"
        Me.VTMTotal.ReadOnly = True
        Me.VTMTotal.Size = New System.Drawing.Size(71, 22)
        Me.VTMTotal.TabIndex = 5
        Me.VTMTotal.TabStop = False
        Me.VTMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTF1to4
        '
        Me.VTF1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTF1to4.Location = New System.Drawing.Point(734, 233)
        Me.VTF1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.VTF1to4.MaxLength = 20
        Me.VTF1to4.Name = "VTF1to4"
        Me.VTF1to4.Size = New System.Drawing.Size(71, 22)
        Me.VTF1to4.TabIndex = 3891
        Me.VTF1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTF5to14
        '
        Me.VTF5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTF5to14.Location = New System.Drawing.Point(815, 233)
        Me.VTF5to14.Margin = New System.Windows.Forms.Padding(4)
        Me.VTF5to14.MaxLength = 20
        Me.VTF5to14.Name = "VTF5to14"
        Me.VTF5to14.Size = New System.Drawing.Size(71, 22)
        Me.VTF5to14.TabIndex = 3892
        Me.VTF5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTFTotal
        '
        Me.VTFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTFTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VTFTotal.Location = New System.Drawing.Point(572, 233)
        Me.VTFTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VTFTotal.MaxLength = 20
        Me.VTFTotal.Name = "VTFTotal"
        Me.VTFTotal.ReadOnly = True
        Me.VTFTotal.Size = New System.Drawing.Size(71, 22)
        Me.VTFTotal.TabIndex = 6
        Me.VTFTotal.TabStop = False
        Me.VTFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTM5to14
        '
        Me.VTM5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTM5to14.Location = New System.Drawing.Point(329, 233)
        Me.VTM5to14.Margin = New System.Windows.Forms.Padding(4)
        Me.VTM5to14.MaxLength = 20
        Me.VTM5to14.Name = "VTM5to14"
        Me.VTM5to14.Size = New System.Drawing.Size(71, 22)
        Me.VTM5to14.TabIndex = 3887
        Me.VTM5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTM20Plus
        '
        Me.VTM20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTM20Plus.Location = New System.Drawing.Point(491, 233)
        Me.VTM20Plus.Margin = New System.Windows.Forms.Padding(4)
        Me.VTM20Plus.MaxLength = 20
        Me.VTM20Plus.Name = "VTM20Plus"
        Me.VTM20Plus.Size = New System.Drawing.Size(71, 22)
        Me.VTM20Plus.TabIndex = 3889
        Me.VTM20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTM15to19
        '
        Me.VTM15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTM15to19.Location = New System.Drawing.Point(410, 233)
        Me.VTM15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.VTM15to19.MaxLength = 20
        Me.VTM15to19.Name = "VTM15to19"
        Me.VTM15to19.Size = New System.Drawing.Size(71, 22)
        Me.VTM15to19.TabIndex = 3888
        Me.VTM15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTBreast
        '
        Me.VTBreast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTBreast.Location = New System.Drawing.Point(1139, 233)
        Me.VTBreast.Margin = New System.Windows.Forms.Padding(4)
        Me.VTBreast.MaxLength = 20
        Me.VTBreast.Name = "VTBreast"
        Me.VTBreast.Size = New System.Drawing.Size(71, 22)
        Me.VTBreast.TabIndex = 3896
        Me.VTBreast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTPreg
        '
        Me.VTPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTPreg.Location = New System.Drawing.Point(1058, 233)
        Me.VTPreg.Margin = New System.Windows.Forms.Padding(4)
        Me.VTPreg.MaxLength = 20
        Me.VTPreg.Name = "VTPreg"
        Me.VTPreg.Size = New System.Drawing.Size(71, 22)
        Me.VTPreg.TabIndex = 3895
        Me.VTPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(167, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 43)
        Me.Label6.TabIndex = 3857
        Me.Label6.Text = "<1 year"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(248, 45)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 43)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "1-4 years"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(329, 45)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 43)
        Me.Label32.TabIndex = 3858
        Me.Label32.Text = "5-14 years"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(410, 45)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 43)
        Me.Label33.TabIndex = 3859
        Me.Label33.Text = "15-19 years"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(491, 45)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 43)
        Me.Label35.TabIndex = 3861
        Me.Label35.Text = "20+ years"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(653, 45)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 43)
        Me.Label41.TabIndex = 3865
        Me.Label41.Text = "<1 year"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(734, 45)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 43)
        Me.Label42.TabIndex = 3866
        Me.Label42.Text = "1-4 years"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(815, 45)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 43)
        Me.Label43.TabIndex = 3867
        Me.Label43.Text = "5-14 years"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
    End Sub

End Class
