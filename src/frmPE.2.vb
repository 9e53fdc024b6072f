Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.TableLayoutPanel1.Controls.Add(Me.vPE175, 26, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE200, 26, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE225, 26, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE250, 26, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE275, 26, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE268, 19, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE269, 20, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE270, 21, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE271, 22, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE272, 23, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE273, 24, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE274, 25, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE018, 19, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE019, 20, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE020, 21, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE021, 22, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE022, 23, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE024, 25, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE049, 25, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE074, 25, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE099, 25, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE124, 25, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE149, 25, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE174, 25, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE199, 25, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE224, 25, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE249, 25, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE043, 19, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE045, 21, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE044, 20, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE023, 24, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE046, 22, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE047, 23, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE048, 24, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE073, 24, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE098, 24, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE123, 24, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE148, 24, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE173, 24, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE198, 24, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE223, 24, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE248, 24, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE068, 19, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE069, 20, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE070, 21, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE071, 22, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE072, 23, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE097, 23, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE093, 19, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE094, 20, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE095, 21, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE096, 22, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE243, 19, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE218, 19, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE219, 20, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE244, 20, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE220, 21, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE245, 21, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE221, 22, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE246, 22, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE222, 23, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE247, 23, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE122, 23, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE147, 23, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE172, 23, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE197, 23, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE193, 19, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE194, 20, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE195, 21, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE196, 22, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE118, 19, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE143, 19, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE168, 19, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE121, 22, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE146, 22, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE171, 22, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE169, 20, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE170, 21, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE120, 21, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE145, 21, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE119, 20, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE144, 20, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE264, 15, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE036, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE061, 12, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE086, 12, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE111, 12, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE136, 12, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE161, 12, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE186, 12, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE211, 12, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE236, 12, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE261, 12, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE001, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE002, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE003, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE004, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE005, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE006, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE007, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE008, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE009, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE010, 11, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE011, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vPE012, 13, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex37, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex38, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex39, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex40, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex41, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex42, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex43, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex44, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex45, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex46, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex47, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex48, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex49, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex50, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex51, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex52, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex53, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex54, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex55, 13, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex56, 14, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex57, 15, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex58, 16, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex59, 17, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex60, 25, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex61, 25, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex62, 26, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex63, 18, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex64, 19, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex65, 20, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex66, 21, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex67, 22, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex68, 23, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex69, 24, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex70, 25, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RotatedLabel_Ixnenex71, 16, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 15
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1901, 618)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(2, 251)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label22, 2)
        Me.Label22.Size = New System.Drawing.Size(89, 64)
        Me.Label22.TabIndex = 167
        Me.Label22.Text = "<15 yrs"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(2, 317)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label23, 2)
        Me.Label23.Size = New System.Drawing.Size(89, 64)
        Me.Label23.TabIndex = 169
        Me.Label23.Text = "15-24"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(2, 383)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label24, 2)
        Me.Label24.Size = New System.Drawing.Size(89, 64)
        Me.Label24.TabIndex = 171
        Me.Label24.Text = "25-34"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(2, 449)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label25, 2)
        Me.Label25.Size = New System.Drawing.Size(89, 64)
        Me.Label25.TabIndex = 173
        Me.Label25.Text = "35-49"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(97, 251)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 31)
        Me.Label26.TabIndex = 174
        Me.Label26.Text = "M"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(97, 416)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 31)
        Me.Label27.TabIndex = 175
        Me.Label27.Text = "F"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(97, 284)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 31)
        Me.Label28.TabIndex = 168
        Me.Label28.Text = "F"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(97, 317)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 31)
        Me.Label29.TabIndex = 170
        Me.Label29.Text = "M"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(97, 350)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 31)
        Me.Label30.TabIndex = 172
        Me.Label30.Text = "F"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(97, 383)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 31)
        Me.Label31.TabIndex = 176
        Me.Label31.Text = "M"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(97, 449)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 31)
        Me.Label32.TabIndex = 177
        Me.Label32.Text = "M"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(2, 515)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label33, 2)
        Me.Label33.Size = New System.Drawing.Size(89, 64)
        Me.Label33.TabIndex = 182
        Me.Label33.Text = "50+"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(97, 482)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 31)
        Me.Label34.TabIndex = 178
        Me.Label34.Text = "F"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(97, 515)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 31)
        Me.Label35.TabIndex = 179
        Me.Label35.Text = "M"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(97, 548)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 31)
        Me.Label36.TabIndex = 180
        Me.Label36.Text = "F"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label37, 2)
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 581)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(151, 31)
        Me.Label37.TabIndex = 181
        Me.Label37.Text = "Total"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vPE030
        '
        Me.vPE030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE030.Location = New System.Drawing.Point(443, 288)
        Me.vPE030.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE030.Name = "vPE030"
        Me.vPE030.Size = New System.Drawing.Size(57, 23)
        Me.vPE030.TabIndex = 3280
        Me.vPE030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE031
        '
        Me.vPE031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE031.Location = New System.Drawing.Point(512, 288)
        Me.vPE031.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE031.Name = "vPE031"
        Me.vPE031.Size = New System.Drawing.Size(57, 23)
        Me.vPE031.TabIndex = 3281
        Me.vPE031.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE032
        '
        Me.vPE032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE032.Location = New System.Drawing.Point(581, 288)
        Me.vPE032.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE032.Name = "vPE032"
        Me.vPE032.Size = New System.Drawing.Size(57, 23)
        Me.vPE032.TabIndex = 3282
        Me.vPE032.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE033
        '
        Me.vPE033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE033.Location = New System.Drawing.Point(650, 288)
        Me.vPE033.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE033.Name = "vPE033"
        Me.vPE033.Size = New System.Drawing.Size(57, 23)
        Me.vPE033.TabIndex = 3283
        Me.vPE033.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE080
        '
        Me.vPE080.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE080.Location = New System.Drawing.Point(443, 354)
        Me.vPE080.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE080.Name = "vPE080"
        Me.vPE080.Size = New System.Drawing.Size(57, 23)
        Me.vPE080.TabIndex = 3330
        Me.vPE080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE081
        '
        Me.vPE081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE081.Location = New System.Drawing.Point(512, 354)
        Me.vPE081.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE081.Name = "vPE081"
        Me.vPE081.Size = New System.Drawing.Size(57, 23)
        Me.vPE081.TabIndex = 3331
        Me.vPE081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE082
        '
        Me.vPE082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE082.Location = New System.Drawing.Point(581, 354)
        Me.vPE082.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE082.Name = "vPE082"
        Me.vPE082.Size = New System.Drawing.Size(57, 23)
        Me.vPE082.TabIndex = 3332
        Me.vPE082.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE083
        '
        Me.vPE083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE083.Location = New System.Drawing.Point(650, 354)
        Me.vPE083.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE083.Name = "vPE083"
        Me.vPE083.Size = New System.Drawing.Size(57, 23)
        Me.vPE083.TabIndex = 3333
        Me.vPE083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE054
        '
        Me.vPE054.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE054.Location = New System.Drawing.Point(374, 321)
        Me.vPE054.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE054.Name = "vPE054"
        Me.vPE054.Size = New System.Drawing.Size(57, 23)
        Me.vPE054.TabIndex = 3304
        Me.vPE054.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE055
        '
        Me.vPE055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE055.Location = New System.Drawing.Point(443, 321)
        Me.vPE055.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE055.Name = "vPE055"
        Me.vPE055.Size = New System.Drawing.Size(57, 23)
        Me.vPE055.TabIndex = 3305
        Me.vPE055.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE056
        '
        Me.vPE056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE056.Location = New System.Drawing.Point(512, 321)
        Me.vPE056.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE056.Name = "vPE056"
        Me.vPE056.Size = New System.Drawing.Size(57, 23)
        Me.vPE056.TabIndex = 3306
        Me.vPE056.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE057
        '
        Me.vPE057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE057.Location = New System.Drawing.Point(581, 321)
        Me.vPE057.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE057.Name = "vPE057"
        Me.vPE057.Size = New System.Drawing.Size(57, 23)
        Me.vPE057.TabIndex = 3307
        Me.vPE057.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE058
        '
        Me.vPE058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE058.Location = New System.Drawing.Point(650, 321)
        Me.vPE058.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE058.Name = "vPE058"
        Me.vPE058.Size = New System.Drawing.Size(57, 23)
        Me.vPE058.TabIndex = 3308
        Me.vPE058.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE026
        '
        Me.vPE026.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE026.Location = New System.Drawing.Point(167, 288)
        Me.vPE026.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE026.Name = "vPE026"
        Me.vPE026.ReadOnly = True
        Me.vPE026.Size = New System.Drawing.Size(57, 23)
        Me.vPE026.TabIndex = 3276
        Me.vPE026.TabStop = False
        Me.vPE026.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE027
        '
        Me.vPE027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE027.Location = New System.Drawing.Point(236, 288)
        Me.vPE027.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE027.Name = "vPE027"
        Me.vPE027.Size = New System.Drawing.Size(57, 23)
        Me.vPE027.TabIndex = 3277
        Me.vPE027.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE028
        '
        Me.vPE028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE028.Location = New System.Drawing.Point(305, 288)
        Me.vPE028.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE028.Name = "vPE028"
        Me.vPE028.Size = New System.Drawing.Size(57, 23)
        Me.vPE028.TabIndex = 3278
        Me.vPE028.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE051
        '
        Me.vPE051.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE051.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE051.Location = New System.Drawing.Point(167, 321)
        Me.vPE051.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE051.Name = "vPE051"
        Me.vPE051.ReadOnly = True
        Me.vPE051.Size = New System.Drawing.Size(57, 23)
        Me.vPE051.TabIndex = 3301
        Me.vPE051.TabStop = False
        Me.vPE051.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE052
        '
        Me.vPE052.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE052.Location = New System.Drawing.Point(236, 321)
        Me.vPE052.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE052.Name = "vPE052"
        Me.vPE052.Size = New System.Drawing.Size(57, 23)
        Me.vPE052.TabIndex = 3302
        Me.vPE052.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE076
        '
        Me.vPE076.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE076.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE076.Location = New System.Drawing.Point(167, 354)
        Me.vPE076.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE076.Name = "vPE076"
        Me.vPE076.ReadOnly = True
        Me.vPE076.Size = New System.Drawing.Size(57, 23)
        Me.vPE076.TabIndex = 3326
        Me.vPE076.TabStop = False
        Me.vPE076.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE077
        '
        Me.vPE077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE077.Location = New System.Drawing.Point(236, 354)
        Me.vPE077.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE077.Name = "vPE077"
        Me.vPE077.Size = New System.Drawing.Size(57, 23)
        Me.vPE077.TabIndex = 3327
        Me.vPE077.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE053
        '
        Me.vPE053.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE053.Location = New System.Drawing.Point(305, 321)
        Me.vPE053.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE053.Name = "vPE053"
        Me.vPE053.Size = New System.Drawing.Size(57, 23)
        Me.vPE053.TabIndex = 3303
        Me.vPE053.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE029
        '
        Me.vPE029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE029.Location = New System.Drawing.Point(374, 288)
        Me.vPE029.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE029.Name = "vPE029"
        Me.vPE029.Size = New System.Drawing.Size(57, 23)
        Me.vPE029.TabIndex = 3279
        Me.vPE029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE079
        '
        Me.vPE079.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE079.Location = New System.Drawing.Point(374, 354)
        Me.vPE079.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE079.Name = "vPE079"
        Me.vPE079.Size = New System.Drawing.Size(57, 23)
        Me.vPE079.TabIndex = 3329
        Me.vPE079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE078
        '
        Me.vPE078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE078.Location = New System.Drawing.Point(305, 354)
        Me.vPE078.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE078.Name = "vPE078"
        Me.vPE078.Size = New System.Drawing.Size(57, 23)
        Me.vPE078.TabIndex = 3328
        Me.vPE078.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE104
        '
        Me.vPE104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE104.Location = New System.Drawing.Point(374, 387)
        Me.vPE104.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE104.Name = "vPE104"
        Me.vPE104.Size = New System.Drawing.Size(57, 23)
        Me.vPE104.TabIndex = 3354
        Me.vPE104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE105
        '
        Me.vPE105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE105.Location = New System.Drawing.Point(443, 387)
        Me.vPE105.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE105.Name = "vPE105"
        Me.vPE105.Size = New System.Drawing.Size(57, 23)
        Me.vPE105.TabIndex = 3355
        Me.vPE105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE106
        '
        Me.vPE106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE106.Location = New System.Drawing.Point(512, 387)
        Me.vPE106.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE106.Name = "vPE106"
        Me.vPE106.Size = New System.Drawing.Size(57, 23)
        Me.vPE106.TabIndex = 3356
        Me.vPE106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE107
        '
        Me.vPE107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE107.Location = New System.Drawing.Point(581, 387)
        Me.vPE107.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE107.Name = "vPE107"
        Me.vPE107.Size = New System.Drawing.Size(57, 23)
        Me.vPE107.TabIndex = 3357
        Me.vPE107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE108
        '
        Me.vPE108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE108.Location = New System.Drawing.Point(650, 387)
        Me.vPE108.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE108.Name = "vPE108"
        Me.vPE108.Size = New System.Drawing.Size(57, 23)
        Me.vPE108.TabIndex = 3358
        Me.vPE108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE133
        '
        Me.vPE133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE133.Location = New System.Drawing.Point(650, 420)
        Me.vPE133.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE133.Name = "vPE133"
        Me.vPE133.Size = New System.Drawing.Size(57, 23)
        Me.vPE133.TabIndex = 3383
        Me.vPE133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE132
        '
        Me.vPE132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE132.Location = New System.Drawing.Point(581, 420)
        Me.vPE132.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE132.Name = "vPE132"
        Me.vPE132.Size = New System.Drawing.Size(57, 23)
        Me.vPE132.TabIndex = 3382
        Me.vPE132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE131
        '
        Me.vPE131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE131.Location = New System.Drawing.Point(512, 420)
        Me.vPE131.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE131.Name = "vPE131"
        Me.vPE131.Size = New System.Drawing.Size(57, 23)
        Me.vPE131.TabIndex = 3381
        Me.vPE131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE130
        '
        Me.vPE130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE130.Location = New System.Drawing.Point(443, 420)
        Me.vPE130.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE130.Name = "vPE130"
        Me.vPE130.Size = New System.Drawing.Size(57, 23)
        Me.vPE130.TabIndex = 3380
        Me.vPE130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE034
        '
        Me.vPE034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE034.Location = New System.Drawing.Point(719, 288)
        Me.vPE034.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE034.Name = "vPE034"
        Me.vPE034.Size = New System.Drawing.Size(57, 23)
        Me.vPE034.TabIndex = 3284
        Me.vPE034.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE059
        '
        Me.vPE059.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE059.Location = New System.Drawing.Point(719, 321)
        Me.vPE059.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE059.Name = "vPE059"
        Me.vPE059.Size = New System.Drawing.Size(57, 23)
        Me.vPE059.TabIndex = 3309
        Me.vPE059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE084
        '
        Me.vPE084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE084.Location = New System.Drawing.Point(719, 354)
        Me.vPE084.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE084.Name = "vPE084"
        Me.vPE084.Size = New System.Drawing.Size(57, 23)
        Me.vPE084.TabIndex = 3334
        Me.vPE084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE109
        '
        Me.vPE109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE109.Location = New System.Drawing.Point(719, 387)
        Me.vPE109.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE109.Name = "vPE109"
        Me.vPE109.Size = New System.Drawing.Size(57, 23)
        Me.vPE109.TabIndex = 3359
        Me.vPE109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE129
        '
        Me.vPE129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE129.Location = New System.Drawing.Point(374, 420)
        Me.vPE129.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE129.Name = "vPE129"
        Me.vPE129.Size = New System.Drawing.Size(57, 23)
        Me.vPE129.TabIndex = 3379
        Me.vPE129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE154
        '
        Me.vPE154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE154.Location = New System.Drawing.Point(374, 453)
        Me.vPE154.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE154.Name = "vPE154"
        Me.vPE154.Size = New System.Drawing.Size(57, 23)
        Me.vPE154.TabIndex = 3404
        Me.vPE154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE179
        '
        Me.vPE179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE179.Location = New System.Drawing.Point(374, 486)
        Me.vPE179.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE179.Name = "vPE179"
        Me.vPE179.Size = New System.Drawing.Size(57, 23)
        Me.vPE179.TabIndex = 3429
        Me.vPE179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE155
        '
        Me.vPE155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE155.Location = New System.Drawing.Point(443, 453)
        Me.vPE155.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE155.Name = "vPE155"
        Me.vPE155.Size = New System.Drawing.Size(57, 23)
        Me.vPE155.TabIndex = 3405
        Me.vPE155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE180
        '
        Me.vPE180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE180.Location = New System.Drawing.Point(443, 486)
        Me.vPE180.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE180.Name = "vPE180"
        Me.vPE180.Size = New System.Drawing.Size(57, 23)
        Me.vPE180.TabIndex = 3430
        Me.vPE180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE134
        '
        Me.vPE134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE134.Location = New System.Drawing.Point(719, 420)
        Me.vPE134.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE134.Name = "vPE134"
        Me.vPE134.Size = New System.Drawing.Size(57, 23)
        Me.vPE134.TabIndex = 3384
        Me.vPE134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE159
        '
        Me.vPE159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE159.Location = New System.Drawing.Point(719, 453)
        Me.vPE159.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE159.Name = "vPE159"
        Me.vPE159.Size = New System.Drawing.Size(57, 23)
        Me.vPE159.TabIndex = 3409
        Me.vPE159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE158
        '
        Me.vPE158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE158.Location = New System.Drawing.Point(650, 453)
        Me.vPE158.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE158.Name = "vPE158"
        Me.vPE158.Size = New System.Drawing.Size(57, 23)
        Me.vPE158.TabIndex = 3408
        Me.vPE158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE184
        '
        Me.vPE184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE184.Location = New System.Drawing.Point(719, 486)
        Me.vPE184.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE184.Name = "vPE184"
        Me.vPE184.Size = New System.Drawing.Size(57, 23)
        Me.vPE184.TabIndex = 3434
        Me.vPE184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE183
        '
        Me.vPE183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE183.Location = New System.Drawing.Point(650, 486)
        Me.vPE183.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE183.Name = "vPE183"
        Me.vPE183.Size = New System.Drawing.Size(57, 23)
        Me.vPE183.TabIndex = 3433
        Me.vPE183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE156
        '
        Me.vPE156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE156.Location = New System.Drawing.Point(512, 453)
        Me.vPE156.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE156.Name = "vPE156"
        Me.vPE156.Size = New System.Drawing.Size(57, 23)
        Me.vPE156.TabIndex = 3406
        Me.vPE156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE157
        '
        Me.vPE157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE157.Location = New System.Drawing.Point(581, 453)
        Me.vPE157.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE157.Name = "vPE157"
        Me.vPE157.Size = New System.Drawing.Size(57, 23)
        Me.vPE157.TabIndex = 3407
        Me.vPE157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE181
        '
        Me.vPE181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE181.Location = New System.Drawing.Point(512, 486)
        Me.vPE181.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE181.Name = "vPE181"
        Me.vPE181.Size = New System.Drawing.Size(57, 23)
        Me.vPE181.TabIndex = 3431
        Me.vPE181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE182
        '
        Me.vPE182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE182.Location = New System.Drawing.Point(581, 486)
        Me.vPE182.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE182.Name = "vPE182"
        Me.vPE182.Size = New System.Drawing.Size(57, 23)
        Me.vPE182.TabIndex = 3432
        Me.vPE182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE013
        '
        Me.vPE013.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE013.Location = New System.Drawing.Point(995, 255)
        Me.vPE013.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE013.Name = "vPE013"
        Me.vPE013.Size = New System.Drawing.Size(57, 23)
        Me.vPE013.TabIndex = 3263
        Me.vPE013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE014
        '
        Me.vPE014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE014.Location = New System.Drawing.Point(1064, 255)
        Me.vPE014.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE014.Name = "vPE014"
        Me.vPE014.Size = New System.Drawing.Size(57, 23)
        Me.vPE014.TabIndex = 3264
        Me.vPE014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE015
        '
        Me.vPE015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE015.Location = New System.Drawing.Point(1133, 255)
        Me.vPE015.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE015.Name = "vPE015"
        Me.vPE015.Size = New System.Drawing.Size(57, 23)
        Me.vPE015.TabIndex = 3265
        Me.vPE015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE016
        '
        Me.vPE016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE016.Location = New System.Drawing.Point(1202, 255)
        Me.vPE016.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE016.Name = "vPE016"
        Me.vPE016.Size = New System.Drawing.Size(57, 23)
        Me.vPE016.TabIndex = 3266
        Me.vPE016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE204
        '
        Me.vPE204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE204.Location = New System.Drawing.Point(374, 519)
        Me.vPE204.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE204.Name = "vPE204"
        Me.vPE204.Size = New System.Drawing.Size(57, 23)
        Me.vPE204.TabIndex = 3454
        Me.vPE204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE229
        '
        Me.vPE229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE229.Location = New System.Drawing.Point(374, 552)
        Me.vPE229.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE229.Name = "vPE229"
        Me.vPE229.Size = New System.Drawing.Size(57, 23)
        Me.vPE229.TabIndex = 3479
        Me.vPE229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE254
        '
        Me.vPE254.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE254.Location = New System.Drawing.Point(374, 585)
        Me.vPE254.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE254.Name = "vPE254"
        Me.vPE254.ReadOnly = True
        Me.vPE254.Size = New System.Drawing.Size(57, 23)
        Me.vPE254.TabIndex = 3504
        Me.vPE254.TabStop = False
        Me.vPE254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE205
        '
        Me.vPE205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE205.Location = New System.Drawing.Point(443, 519)
        Me.vPE205.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE205.Name = "vPE205"
        Me.vPE205.Size = New System.Drawing.Size(57, 23)
        Me.vPE205.TabIndex = 3455
        Me.vPE205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE230
        '
        Me.vPE230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE230.Location = New System.Drawing.Point(443, 552)
        Me.vPE230.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE230.Name = "vPE230"
        Me.vPE230.Size = New System.Drawing.Size(57, 23)
        Me.vPE230.TabIndex = 3480
        Me.vPE230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE255
        '
        Me.vPE255.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE255.Location = New System.Drawing.Point(443, 585)
        Me.vPE255.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE255.Name = "vPE255"
        Me.vPE255.ReadOnly = True
        Me.vPE255.Size = New System.Drawing.Size(57, 23)
        Me.vPE255.TabIndex = 3505
        Me.vPE255.TabStop = False
        Me.vPE255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE256
        '
        Me.vPE256.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE256.Location = New System.Drawing.Point(512, 585)
        Me.vPE256.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE256.Name = "vPE256"
        Me.vPE256.ReadOnly = True
        Me.vPE256.Size = New System.Drawing.Size(57, 23)
        Me.vPE256.TabIndex = 3506
        Me.vPE256.TabStop = False
        Me.vPE256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE257
        '
        Me.vPE257.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE257.Location = New System.Drawing.Point(581, 585)
        Me.vPE257.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE257.Name = "vPE257"
        Me.vPE257.ReadOnly = True
        Me.vPE257.Size = New System.Drawing.Size(57, 23)
        Me.vPE257.TabIndex = 3507
        Me.vPE257.TabStop = False
        Me.vPE257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE258
        '
        Me.vPE258.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vPE258.Location = New System.Drawing.Point(650, 585)
        Me.vPE258.Margin = New System.Windows.Forms.Padding(4)
        Me.vPE258.Name = "vPE258"
        Me.vPE258.ReadOnly = True
        Me.vPE258.Size = New System.Drawing.Size(57, 23)
        Me.vPE258.TabIndex = 3508
        Me.vPE258.TabStop = False
        Me.vPE258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vPE259
        '
        Me.vPE259.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vPE259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
