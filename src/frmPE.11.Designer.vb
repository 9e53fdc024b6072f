Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.TableLayoutPanel23.Controls.Add(Me.PE261, 12, 13)
        Me.TableLayoutPanel23.Controls.Add(Me.PE001, 2, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE002, 3, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE003, 4, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE004, 5, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE005, 6, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE006, 7, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE007, 8, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE008, 9, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE009, 10, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE010, 11, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE011, 12, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.PE012, 13, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex1, 5, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex2, 6, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex3, 7, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex4, 8, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex5, 9, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex6, 10, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex12, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex11, 2, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex10, 3, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex9, 4, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex26, 14, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex27, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex18, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex17, 5, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex19, 7, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex20, 9, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex21, 11, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex22, 5, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex23, 9, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex7, 13, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex24, 20, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex8, 14, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex13, 15, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex14, 16, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex15, 17, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex25, 23, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex16, 23, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex28, 18, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex29, 19, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex30, 21, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex31, 22, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex33, 23, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex34, 25, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex32, 24, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex35, 25, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.RotatedLabel_Ixnenex36, 26, 2)
        Me.TableLayoutPanel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 15
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(1901, 618)
        Me.TableLayoutPanel23.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 251)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.TableLayoutPanel23.SetRowSpan(Me.Label6, 2)
        Me.Label6.Size = New System.Drawing.Size(89, 64)
        Me.Label6.TabIndex = 167
        Me.Label6.Text = "<15 yrs"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(2, 317)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.TableLayoutPanel23.SetRowSpan(Me.Label8, 2)
        Me.Label8.Size = New System.Drawing.Size(89, 64)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "15-24"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(2, 383)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.TableLayoutPanel23.SetRowSpan(Me.Label10, 2)
        Me.Label10.Size = New System.Drawing.Size(89, 64)
        Me.Label10.TabIndex = 171
        Me.Label10.Text = "25-34"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 449)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.TableLayoutPanel23.SetRowSpan(Me.Label12, 2)
        Me.Label12.Size = New System.Drawing.Size(89, 64)
        Me.Label12.TabIndex = 173
        Me.Label12.Text = "35-49"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(97, 251)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 31)
        Me.Label13.TabIndex = 174
        Me.Label13.Text = "M"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(97, 416)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 31)
        Me.Label14.TabIndex = 175
        Me.Label14.Text = "F"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(97, 284)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 31)
        Me.Label7.TabIndex = 168
        Me.Label7.Text = "F"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(97, 317)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 31)
        Me.Label9.TabIndex = 170
        Me.Label9.Text = "M"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(97, 350)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 31)
        Me.Label11.TabIndex = 172
        Me.Label11.Text = "F"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(97, 383)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 31)
        Me.Label15.TabIndex = 176
        Me.Label15.Text = "M"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(97, 449)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 31)
        Me.Label16.TabIndex = 177
        Me.Label16.Text = "M"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(2, 515)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.TableLayoutPanel23.SetRowSpan(Me.Label21, 2)
        Me.Label21.Size = New System.Drawing.Size(89, 64)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "50+"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(97, 482)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 31)
        Me.Label17.TabIndex = 178
        Me.Label17.Text = "F"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(97, 515)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 31)
        Me.Label18.TabIndex = 179
        Me.Label18.Text = "M"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(97, 548)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 31)
        Me.Label19.TabIndex = 180
        Me.Label19.Text = "F"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.TableLayoutPanel23.SetColumnSpan(Me.Label20, 2)
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 581)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(151, 31)
        Me.Label20.TabIndex = 181
        Me.Label20.Text = "Total"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PE030
        '
        Me.PE030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE030.Location = New System.Drawing.Point(443, 288)
        Me.PE030.Margin = New System.Windows.Forms.Padding(4)
        Me.PE030.Name = "PE030"
        Me.PE030.Size = New System.Drawing.Size(57, 23)
        Me.PE030.TabIndex = 3030
        Me.PE030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE031
        '
        Me.PE031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE031.Location = New System.Drawing.Point(512, 288)
        Me.PE031.Margin = New System.Windows.Forms.Padding(4)
        Me.PE031.Name = "PE031"
        Me.PE031.Size = New System.Drawing.Size(57, 23)
        Me.PE031.TabIndex = 3031
        Me.PE031.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE032
        '
        Me.PE032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE032.Location = New System.Drawing.Point(581, 288)
        Me.PE032.Margin = New System.Windows.Forms.Padding(4)
        Me.PE032.Name = "PE032"
        Me.PE032.Size = New System.Drawing.Size(57, 23)
        Me.PE032.TabIndex = 3032
        Me.PE032.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE033
        '
        Me.PE033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE033.Location = New System.Drawing.Point(650, 288)
        Me.PE033.Margin = New System.Windows.Forms.Padding(4)
        Me.PE033.Name = "PE033"
        Me.PE033.Size = New System.Drawing.Size(57, 23)
        Me.PE033.TabIndex = 3033
        Me.PE033.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE080
        '
        Me.PE080.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE080.Location = New System.Drawing.Point(443, 354)
        Me.PE080.Margin = New System.Windows.Forms.Padding(4)
        Me.PE080.Name = "PE080"
        Me.PE080.Size = New System.Drawing.Size(57, 23)
        Me.PE080.TabIndex = 3080
        Me.PE080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE081
        '
        Me.PE081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE081.Location = New System.Drawing.Point(512, 354)
        Me.PE081.Margin = New System.Windows.Forms.Padding(4)
        Me.PE081.Name = "PE081"
        Me.PE081.Size = New System.Drawing.Size(57, 23)
        Me.PE081.TabIndex = 3081
        Me.PE081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE082
        '
        Me.PE082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE082.Location = New System.Drawing.Point(581, 354)
        Me.PE082.Margin = New System.Windows.Forms.Padding(4)
        Me.PE082.Name = "PE082"
        Me.PE082.Size = New System.Drawing.Size(57, 23)
        Me.PE082.TabIndex = 3082
        Me.PE082.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE083
        '
        Me.PE083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE083.Location = New System.Drawing.Point(650, 354)
        Me.PE083.Margin = New System.Windows.Forms.Padding(4)
        Me.PE083.Name = "PE083"
        Me.PE083.Size = New System.Drawing.Size(57, 23)
        Me.PE083.TabIndex = 3083
        Me.PE083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE054
        '
        Me.PE054.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE054.Location = New System.Drawing.Point(374, 321)
        Me.PE054.Margin = New System.Windows.Forms.Padding(4)
        Me.PE054.Name = "PE054"
        Me.PE054.Size = New System.Drawing.Size(57, 23)
        Me.PE054.TabIndex = 3054
        Me.PE054.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE055
        '
        Me.PE055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE055.Location = New System.Drawing.Point(443, 321)
        Me.PE055.Margin = New System.Windows.Forms.Padding(4)
        Me.PE055.Name = "PE055"
        Me.PE055.Size = New System.Drawing.Size(57, 23)
        Me.PE055.TabIndex = 3055
        Me.PE055.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE056
        '
        Me.PE056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE056.Location = New System.Drawing.Point(512, 321)
        Me.PE056.Margin = New System.Windows.Forms.Padding(4)
        Me.PE056.Name = "PE056"
        Me.PE056.Size = New System.Drawing.Size(57, 23)
        Me.PE056.TabIndex = 3056
        Me.PE056.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE057
        '
        Me.PE057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE057.Location = New System.Drawing.Point(581, 321)
        Me.PE057.Margin = New System.Windows.Forms.Padding(4)
        Me.PE057.Name = "PE057"
        Me.PE057.Size = New System.Drawing.Size(57, 23)
        Me.PE057.TabIndex = 3057
        Me.PE057.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE058
        '
        Me.PE058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE058.Location = New System.Drawing.Point(650, 321)
        Me.PE058.Margin = New System.Windows.Forms.Padding(4)
        Me.PE058.Name = "PE058"
        Me.PE058.Size = New System.Drawing.Size(57, 23)
        Me.PE058.TabIndex = 3058
        Me.PE058.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE026
        '
        Me.PE026.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE026.Location = New System.Drawing.Point(167, 288)
        Me.PE026.Margin = New System.Windows.Forms.Padding(4)
        Me.PE026.Name = "PE026"
        Me.PE026.ReadOnly = True
        Me.PE026.Size = New System.Drawing.Size(57, 23)
        Me.PE026.TabIndex = 3026
        Me.PE026.TabStop = False
        Me.PE026.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE027
        '
        Me.PE027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE027.Location = New System.Drawing.Point(236, 288)
        Me.PE027.Margin = New System.Windows.Forms.Padding(4)
        Me.PE027.Name = "PE027"
        Me.PE027.Size = New System.Drawing.Size(57, 23)
        Me.PE027.TabIndex = 3027
        Me.PE027.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE028
        '
        Me.PE028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE028.Location = New System.Drawing.Point(305, 288)
        Me.PE028.Margin = New System.Windows.Forms.Padding(4)
        Me.PE028.Name = "PE028"
        Me.PE028.Size = New System.Drawing.Size(57, 23)
        Me.PE028.TabIndex = 3028
        Me.PE028.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE051
        '
        Me.PE051.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE051.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE051.Location = New System.Drawing.Point(167, 321)
        Me.PE051.Margin = New System.Windows.Forms.Padding(4)
        Me.PE051.Name = "PE051"
        Me.PE051.ReadOnly = True
        Me.PE051.Size = New System.Drawing.Size(57, 23)
        Me.PE051.TabIndex = 3051
        Me.PE051.TabStop = False
        Me.PE051.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE052
        '
        Me.PE052.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE052.Location = New System.Drawing.Point(236, 321)
        Me.PE052.Margin = New System.Windows.Forms.Padding(4)
        Me.PE052.Name = "PE052"
        Me.PE052.Size = New System.Drawing.Size(57, 23)
        Me.PE052.TabIndex = 3052
        Me.PE052.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE076
        '
        Me.PE076.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE076.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE076.Location = New System.Drawing.Point(167, 354)
        Me.PE076.Margin = New System.Windows.Forms.Padding(4)
        Me.PE076.Name = "PE076"
        Me.PE076.ReadOnly = True
        Me.PE076.Size = New System.Drawing.Size(57, 23)
        Me.PE076.TabIndex = 3076
        Me.PE076.TabStop = False
        Me.PE076.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE077
        '
        Me.PE077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE077.Location = New System.Drawing.Point(236, 354)
        Me.PE077.Margin = New System.Windows.Forms.Padding(4)
        Me.PE077.Name = "PE077"
        Me.PE077.Size = New System.Drawing.Size(57, 23)
        Me.PE077.TabIndex = 3077
        Me.PE077.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE053
        '
        Me.PE053.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE053.Location = New System.Drawing.Point(305, 321)
        Me.PE053.Margin = New System.Windows.Forms.Padding(4)
        Me.PE053.Name = "PE053"
        Me.PE053.Size = New System.Drawing.Size(57, 23)
        Me.PE053.TabIndex = 3053
        Me.PE053.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE029
        '
        Me.PE029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE029.Location = New System.Drawing.Point(374, 288)
        Me.PE029.Margin = New System.Windows.Forms.Padding(4)
        Me.PE029.Name = "PE029"
        Me.PE029.Size = New System.Drawing.Size(57, 23)
        Me.PE029.TabIndex = 3029
        Me.PE029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE079
        '
        Me.PE079.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE079.Location = New System.Drawing.Point(374, 354)
        Me.PE079.Margin = New System.Windows.Forms.Padding(4)
        Me.PE079.Name = "PE079"
        Me.PE079.Size = New System.Drawing.Size(57, 23)
        Me.PE079.TabIndex = 3079
        Me.PE079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE078
        '
        Me.PE078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE078.Location = New System.Drawing.Point(305, 354)
        Me.PE078.Margin = New System.Windows.Forms.Padding(4)
        Me.PE078.Name = "PE078"
        Me.PE078.Size = New System.Drawing.Size(57, 23)
        Me.PE078.TabIndex = 3078
        Me.PE078.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE104
        '
        Me.PE104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE104.Location = New System.Drawing.Point(374, 387)
        Me.PE104.Margin = New System.Windows.Forms.Padding(4)
        Me.PE104.Name = "PE104"
        Me.PE104.Size = New System.Drawing.Size(57, 23)
        Me.PE104.TabIndex = 3104
        Me.PE104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE105
        '
        Me.PE105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE105.Location = New System.Drawing.Point(443, 387)
        Me.PE105.Margin = New System.Windows.Forms.Padding(4)
        Me.PE105.Name = "PE105"
        Me.PE105.Size = New System.Drawing.Size(57, 23)
        Me.PE105.TabIndex = 3105
        Me.PE105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE106
        '
        Me.PE106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE106.Location = New System.Drawing.Point(512, 387)
        Me.PE106.Margin = New System.Windows.Forms.Padding(4)
        Me.PE106.Name = "PE106"
        Me.PE106.Size = New System.Drawing.Size(57, 23)
        Me.PE106.TabIndex = 3106
        Me.PE106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE107
        '
        Me.PE107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE107.Location = New System.Drawing.Point(581, 387)
        Me.PE107.Margin = New System.Windows.Forms.Padding(4)
        Me.PE107.Name = "PE107"
        Me.PE107.Size = New System.Drawing.Size(57, 23)
        Me.PE107.TabIndex = 3107
        Me.PE107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE108
        '
        Me.PE108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE108.Location = New System.Drawing.Point(650, 387)
        Me.PE108.Margin = New System.Windows.Forms.Padding(4)
        Me.PE108.Name = "PE108"
        Me.PE108.Size = New System.Drawing.Size(57, 23)
        Me.PE108.TabIndex = 3108
        Me.PE108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE133
        '
        Me.PE133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE133.Location = New System.Drawing.Point(650, 420)
        Me.PE133.Margin = New System.Windows.Forms.Padding(4)
        Me.PE133.Name = "PE133"
        Me.PE133.Size = New System.Drawing.Size(57, 23)
        Me.PE133.TabIndex = 3133
        Me.PE133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE132
        '
        Me.PE132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE132.Location = New System.Drawing.Point(581, 420)
        Me.PE132.Margin = New System.Windows.Forms.Padding(4)
        Me.PE132.Name = "PE132"
        Me.PE132.Size = New System.Drawing.Size(57, 23)
        Me.PE132.TabIndex = 3132
        Me.PE132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE131
        '
        Me.PE131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE131.Location = New System.Drawing.Point(512, 420)
        Me.PE131.Margin = New System.Windows.Forms.Padding(4)
        Me.PE131.Name = "PE131"
        Me.PE131.Size = New System.Drawing.Size(57, 23)
        Me.PE131.TabIndex = 3131
        Me.PE131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE130
        '
        Me.PE130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE130.Location = New System.Drawing.Point(443, 420)
        Me.PE130.Margin = New System.Windows.Forms.Padding(4)
        Me.PE130.Name = "PE130"
        Me.PE130.Size = New System.Drawing.Size(57, 23)
        Me.PE130.TabIndex = 3130
        Me.PE130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE034
        '
        Me.PE034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE034.Location = New System.Drawing.Point(719, 288)
        Me.PE034.Margin = New System.Windows.Forms.Padding(4)
        Me.PE034.Name = "PE034"
        Me.PE034.Size = New System.Drawing.Size(57, 23)
        Me.PE034.TabIndex = 3034
        Me.PE034.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE059
        '
        Me.PE059.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE059.Location = New System.Drawing.Point(719, 321)
        Me.PE059.Margin = New System.Windows.Forms.Padding(4)
        Me.PE059.Name = "PE059"
        Me.PE059.Size = New System.Drawing.Size(57, 23)
        Me.PE059.TabIndex = 3059
        Me.PE059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE084
        '
        Me.PE084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE084.Location = New System.Drawing.Point(719, 354)
        Me.PE084.Margin = New System.Windows.Forms.Padding(4)
        Me.PE084.Name = "PE084"
        Me.PE084.Size = New System.Drawing.Size(57, 23)
        Me.PE084.TabIndex = 3084
        Me.PE084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE109
        '
        Me.PE109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE109.Location = New System.Drawing.Point(719, 387)
        Me.PE109.Margin = New System.Windows.Forms.Padding(4)
        Me.PE109.Name = "PE109"
        Me.PE109.Size = New System.Drawing.Size(57, 23)
        Me.PE109.TabIndex = 3109
        Me.PE109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE129
        '
        Me.PE129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE129.Location = New System.Drawing.Point(374, 420)
        Me.PE129.Margin = New System.Windows.Forms.Padding(4)
        Me.PE129.Name = "PE129"
        Me.PE129.Size = New System.Drawing.Size(57, 23)
        Me.PE129.TabIndex = 3129
        Me.PE129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE154
        '
        Me.PE154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE154.Location = New System.Drawing.Point(374, 453)
        Me.PE154.Margin = New System.Windows.Forms.Padding(4)
        Me.PE154.Name = "PE154"
        Me.PE154.Size = New System.Drawing.Size(57, 23)
        Me.PE154.TabIndex = 3154
        Me.PE154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE179
        '
        Me.PE179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE179.Location = New System.Drawing.Point(374, 486)
        Me.PE179.Margin = New System.Windows.Forms.Padding(4)
        Me.PE179.Name = "PE179"
        Me.PE179.Size = New System.Drawing.Size(57, 23)
        Me.PE179.TabIndex = 3179
        Me.PE179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE155
        '
        Me.PE155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE155.Location = New System.Drawing.Point(443, 453)
        Me.PE155.Margin = New System.Windows.Forms.Padding(4)
        Me.PE155.Name = "PE155"
        Me.PE155.Size = New System.Drawing.Size(57, 23)
        Me.PE155.TabIndex = 3155
        Me.PE155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE180
        '
        Me.PE180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE180.Location = New System.Drawing.Point(443, 486)
        Me.PE180.Margin = New System.Windows.Forms.Padding(4)
        Me.PE180.Name = "PE180"
        Me.PE180.Size = New System.Drawing.Size(57, 23)
        Me.PE180.TabIndex = 3180
        Me.PE180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE134
        '
        Me.PE134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE134.Location = New System.Drawing.Point(719, 420)
        Me.PE134.Margin = New System.Windows.Forms.Padding(4)
        Me.PE134.Name = "PE134"
        Me.PE134.Size = New System.Drawing.Size(57, 23)
        Me.PE134.TabIndex = 3134
        Me.PE134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE159
        '
        Me.PE159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE159.Location = New System.Drawing.Point(719, 453)
        Me.PE159.Margin = New System.Windows.Forms.Padding(4)
        Me.PE159.Name = "PE159"
        Me.PE159.Size = New System.Drawing.Size(57, 23)
        Me.PE159.TabIndex = 3159
        Me.PE159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE158
        '
        Me.PE158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE158.Location = New System.Drawing.Point(650, 453)
        Me.PE158.Margin = New System.Windows.Forms.Padding(4)
        Me.PE158.Name = "PE158"
        Me.PE158.Size = New System.Drawing.Size(57, 23)
        Me.PE158.TabIndex = 3158
        Me.PE158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE184
        '
        Me.PE184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE184.Location = New System.Drawing.Point(719, 486)
        Me.PE184.Margin = New System.Windows.Forms.Padding(4)
        Me.PE184.Name = "PE184"
        Me.PE184.Size = New System.Drawing.Size(57, 23)
        Me.PE184.TabIndex = 3184
        Me.PE184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE183
        '
        Me.PE183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE183.Location = New System.Drawing.Point(650, 486)
        Me.PE183.Margin = New System.Windows.Forms.Padding(4)
        Me.PE183.Name = "PE183"
        Me.PE183.Size = New System.Drawing.Size(57, 23)
        Me.PE183.TabIndex = 3183
        Me.PE183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE156
        '
        Me.PE156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE156.Location = New System.Drawing.Point(512, 453)
        Me.PE156.Margin = New System.Windows.Forms.Padding(4)
        Me.PE156.Name = "PE156"
        Me.PE156.Size = New System.Drawing.Size(57, 23)
        Me.PE156.TabIndex = 3156
        Me.PE156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE157
        '
        Me.PE157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE157.Location = New System.Drawing.Point(581, 453)
        Me.PE157.Margin = New System.Windows.Forms.Padding(4)
        Me.PE157.Name = "PE157"
        Me.PE157.Size = New System.Drawing.Size(57, 23)
        Me.PE157.TabIndex = 3157
        Me.PE157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE181
        '
        Me.PE181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE181.Location = New System.Drawing.Point(512, 486)
        Me.PE181.Margin = New System.Windows.Forms.Padding(4)
        Me.PE181.Name = "PE181"
        Me.PE181.Size = New System.Drawing.Size(57, 23)
        Me.PE181.TabIndex = 3181
        Me.PE181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE182
        '
        Me.PE182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE182.Location = New System.Drawing.Point(581, 486)
        Me.PE182.Margin = New System.Windows.Forms.Padding(4)
        Me.PE182.Name = "PE182"
        Me.PE182.Size = New System.Drawing.Size(57, 23)
        Me.PE182.TabIndex = 3182
        Me.PE182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE013
        '
        Me.PE013.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE013.Location = New System.Drawing.Point(995, 255)
        Me.PE013.Margin = New System.Windows.Forms.Padding(4)
        Me.PE013.Name = "PE013"
        Me.PE013.Size = New System.Drawing.Size(57, 23)
        Me.PE013.TabIndex = 3013
        Me.PE013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE014
        '
        Me.PE014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE014.Location = New System.Drawing.Point(1064, 255)
        Me.PE014.Margin = New System.Windows.Forms.Padding(4)
        Me.PE014.Name = "PE014"
        Me.PE014.Size = New System.Drawing.Size(57, 23)
        Me.PE014.TabIndex = 3014
        Me.PE014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE015
        '
        Me.PE015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE015.Location = New System.Drawing.Point(1133, 255)
        Me.PE015.Margin = New System.Windows.Forms.Padding(4)
        Me.PE015.Name = "PE015"
        Me.PE015.Size = New System.Drawing.Size(57, 23)
        Me.PE015.TabIndex = 3015
        Me.PE015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE016
        '
        Me.PE016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE016.Location = New System.Drawing.Point(1202, 255)
        Me.PE016.Margin = New System.Windows.Forms.Padding(4)
        Me.PE016.Name = "PE016"
        Me.PE016.Size = New System.Drawing.Size(57, 23)
        Me.PE016.TabIndex = 3016
        Me.PE016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE204
        '
        Me.PE204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE204.Location = New System.Drawing.Point(374, 519)
        Me.PE204.Margin = New System.Windows.Forms.Padding(4)
        Me.PE204.Name = "PE204"
        Me.PE204.Size = New System.Drawing.Size(57, 23)
        Me.PE204.TabIndex = 3204
        Me.PE204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE229
        '
        Me.PE229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE229.Location = New System.Drawing.Point(374, 552)
        Me.PE229.Margin = New System.Windows.Forms.Padding(4)
        Me.PE229.Name = "PE229"
        Me.PE229.Size = New System.Drawing.Size(57, 23)
        Me.PE229.TabIndex = 3229
        Me.PE229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE254
        '
        Me.PE254.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE254.Location = New System.Drawing.Point(374, 585)
        Me.PE254.Margin = New System.Windows.Forms.Padding(4)
        Me.PE254.Name = "PE254"
        Me.PE254.ReadOnly = True
        Me.PE254.Size = New System.Drawing.Size(57, 23)
        Me.PE254.TabIndex = 3254
        Me.PE254.TabStop = False
        Me.PE254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE205
        '
        Me.PE205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE205.Location = New System.Drawing.Point(443, 519)
        Me.PE205.Margin = New System.Windows.Forms.Padding(4)
        Me.PE205.Name = "PE205"
        Me.PE205.Size = New System.Drawing.Size(57, 23)
        Me.PE205.TabIndex = 3205
        Me.PE205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE230
        '
        Me.PE230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE230.Location = New System.Drawing.Point(443, 552)
        Me.PE230.Margin = New System.Windows.Forms.Padding(4)
        Me.PE230.Name = "PE230"
        Me.PE230.Size = New System.Drawing.Size(57, 23)
        Me.PE230.TabIndex = 3230
        Me.PE230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE255
        '
        Me.PE255.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE255.Location = New System.Drawing.Point(443, 585)
        Me.PE255.Margin = New System.Windows.Forms.Padding(4)
        Me.PE255.Name = "PE255"
        Me.PE255.ReadOnly = True
        Me.PE255.Size = New System.Drawing.Size(57, 23)
        Me.PE255.TabIndex = 3255
        Me.PE255.TabStop = False
        Me.PE255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE256
        '
        Me.PE256.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE256.Location = New System.Drawing.Point(512, 585)
        Me.PE256.Margin = New System.Windows.Forms.Padding(4)
        Me.PE256.Name = "PE256"
        Me.PE256.ReadOnly = True
        Me.PE256.Size = New System.Drawing.Size(57, 23)
        Me.PE256.TabIndex = 3256
        Me.PE256.TabStop = False
        Me.PE256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE257
        '
        Me.PE257.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE257.Location = New System.Drawing.Point(581, 585)
        Me.PE257.Margin = New System.Windows.Forms.Padding(4)
        Me.PE257.Name = "PE257"
        Me.PE257.ReadOnly = True
        Me.PE257.Size = New System.Drawing.Size(57, 23)
        Me.PE257.TabIndex = 3257
        Me.PE257.TabStop = False
        Me.PE257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE258
        '
        Me.PE258.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE258.Location = New System.Drawing.Point(650, 585)
        Me.PE258.Margin = New System.Windows.Forms.Padding(4)
        Me.PE258.Name = "PE258"
        Me.PE258.ReadOnly = True
        Me.PE258.Size = New System.Drawing.Size(57, 23)
        Me.PE258.TabIndex = 3258
        Me.PE258.TabStop = False
        Me.PE258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE259
        '
        Me.PE259.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE259.Location = New System.Drawing.Point(719, 585)
        Me.PE259.Margin = New System.Windows.Forms.Padding(4)
        Me.PE259.Name = "PE259"
        Me.PE259.ReadOnly = True
        Me.PE259.Size = New System.Drawing.Size(57, 23)
        Me.PE259.TabIndex = 3259
        Me.PE259.TabStop = False
        Me.PE259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE017
        '
        Me.PE017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE017.Location = New System.Drawing.Point(1271, 255)
        Me.PE017.Margin = New System.Windows.Forms.Padding(4)
        Me.PE017.Name = "PE017"
        Me.PE017.Size = New System.Drawing.Size(57, 23)
        Me.PE017.TabIndex = 3017
        Me.PE017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE042
        '
        Me.PE042.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE042.Location = New System.Drawing.Point(1271, 288)
        Me.PE042.Margin = New System.Windows.Forms.Padding(4)
        Me.PE042.Name = "PE042"
        Me.PE042.Size = New System.Drawing.Size(57, 23)
        Me.PE042.TabIndex = 3042
        Me.PE042.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE067
        '
        Me.PE067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE067.Location = New System.Drawing.Point(1271, 321)
        Me.PE067.Margin = New System.Windows.Forms.Padding(4)
        Me.PE067.Name = "PE067"
        Me.PE067.Size = New System.Drawing.Size(57, 23)
        Me.PE067.TabIndex = 3067
        Me.PE067.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE092
        '
        Me.PE092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE092.Location = New System.Drawing.Point(1271, 354)
        Me.PE092.Margin = New System.Windows.Forms.Padding(4)
        Me.PE092.Name = "PE092"
        Me.PE092.Size = New System.Drawing.Size(57, 23)
        Me.PE092.TabIndex = 3092
        Me.PE092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE117
        '
        Me.PE117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE117.Location = New System.Drawing.Point(1271, 387)
        Me.PE117.Margin = New System.Windows.Forms.Padding(4)
        Me.PE117.Name = "PE117"
        Me.PE117.Size = New System.Drawing.Size(57, 23)
        Me.PE117.TabIndex = 3117
        Me.PE117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE142
        '
        Me.PE142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE142.Location = New System.Drawing.Point(1271, 420)
        Me.PE142.Margin = New System.Windows.Forms.Padding(4)
        Me.PE142.Name = "PE142"
        Me.PE142.Size = New System.Drawing.Size(57, 23)
        Me.PE142.TabIndex = 3142
        Me.PE142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE167
        '
        Me.PE167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE167.Location = New System.Drawing.Point(1271, 453)
        Me.PE167.Margin = New System.Windows.Forms.Padding(4)
        Me.PE167.Name = "PE167"
        Me.PE167.Size = New System.Drawing.Size(57, 23)
        Me.PE167.TabIndex = 3167
        Me.PE167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE192
        '
        Me.PE192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE192.Location = New System.Drawing.Point(1271, 486)
        Me.PE192.Margin = New System.Windows.Forms.Padding(4)
        Me.PE192.Name = "PE192"
        Me.PE192.Size = New System.Drawing.Size(57, 23)
        Me.PE192.TabIndex = 3192
        Me.PE192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE217
        '
        Me.PE217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE217.Location = New System.Drawing.Point(1271, 519)
        Me.PE217.Margin = New System.Windows.Forms.Padding(4)
        Me.PE217.Name = "PE217"
        Me.PE217.Size = New System.Drawing.Size(57, 23)
        Me.PE217.TabIndex = 3217
        Me.PE217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE242
        '
        Me.PE242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE242.Location = New System.Drawing.Point(1271, 552)
        Me.PE242.Margin = New System.Windows.Forms.Padding(4)
        Me.PE242.Name = "PE242"
        Me.PE242.Size = New System.Drawing.Size(57, 23)
        Me.PE242.TabIndex = 3242
        Me.PE242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE267
        '
        Me.PE267.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE267.Location = New System.Drawing.Point(1271, 585)
        Me.PE267.Margin = New System.Windows.Forms.Padding(4)
        Me.PE267.Name = "PE267"
        Me.PE267.ReadOnly = True
        Me.PE267.Size = New System.Drawing.Size(57, 23)
        Me.PE267.TabIndex = 3267
        Me.PE267.TabStop = False
        Me.PE267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE266
        '
        Me.PE266.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE266.Location = New System.Drawing.Point(1202, 585)
        Me.PE266.Margin = New System.Windows.Forms.Padding(4)
        Me.PE266.Name = "PE266"
        Me.PE266.ReadOnly = True
        Me.PE266.Size = New System.Drawing.Size(57, 23)
        Me.PE266.TabIndex = 3266
        Me.PE266.TabStop = False
        Me.PE266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE265
        '
        Me.PE265.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE265.Location = New System.Drawing.Point(1133, 585)
        Me.PE265.Margin = New System.Windows.Forms.Padding(4)
        Me.PE265.Name = "PE265"
        Me.PE265.ReadOnly = True
        Me.PE265.Size = New System.Drawing.Size(57, 23)
        Me.PE265.TabIndex = 3265
        Me.PE265.TabStop = False
        Me.PE265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE263
        '
        Me.PE263.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE263.Location = New System.Drawing.Point(995, 585)
        Me.PE263.Margin = New System.Windows.Forms.Padding(4)
        Me.PE263.Name = "PE263"
        Me.PE263.ReadOnly = True
        Me.PE263.Size = New System.Drawing.Size(57, 23)
        Me.PE263.TabIndex = 3263
        Me.PE263.TabStop = False
        Me.PE263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE262
        '
        Me.PE262.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE262.Location = New System.Drawing.Point(926, 585)
        Me.PE262.Margin = New System.Windows.Forms.Padding(4)
        Me.PE262.Name = "PE262"
        Me.PE262.ReadOnly = True
        Me.PE262.Size = New System.Drawing.Size(57, 23)
        Me.PE262.TabIndex = 3262
        Me.PE262.TabStop = False
        Me.PE262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE260
        '
        Me.PE260.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
