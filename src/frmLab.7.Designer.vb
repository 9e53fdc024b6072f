Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label44.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(896, 45)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 43)
        Me.Label44.TabIndex = 3868
        Me.Label44.Text = "15-19 years"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(977, 45)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 43)
        Me.Label45.TabIndex = 3869
        Me.Label45.Text = "20+ years"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label39, 8)
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(572, 1)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(639, 43)
        Me.Label39.TabIndex = 3864
        Me.Label39.Text = "FEMALES"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label38, 6)
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(86, 1)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(477, 43)
        Me.Label38.TabIndex = 3863
        Me.Label38.Text = "MALES"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1058, 45)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 43)
        Me.Label34.TabIndex = 3860
        Me.Label34.Text = "Preg -  nant    "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1139, 45)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 43)
        Me.Label36.TabIndex = 3862
        Me.Label36.Text = "Breast - feeding"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label49, 2)
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1238, 1)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(233, 43)
        Me.Label49.TabIndex = 3872
        Me.Label49.Text = "By Test Indication Status"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(1238, 45)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(101, 43)
        Me.Label46.TabIndex = 3870
        Me.Label46.Text = "Targeted"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1348, 45)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 43)
        Me.Label50.TabIndex = 3873
        Me.Label50.Text = "Routine monitoring"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VSM1to4
        '
        Me.VSM1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSM1to4.Location = New System.Drawing.Point(248, 143)
        Me.VSM1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.VSM1to4.MaxLength = 20
        Me.VSM1to4.Name = "VSM1to4"
        Me.VSM1to4.Size = New System.Drawing.Size(71, 22)
        Me.VSM1to4.TabIndex = 3872
        Me.VSM1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSM5to14
        '
        Me.VSM5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSM5to14.Location = New System.Drawing.Point(329, 143)
        Me.VSM5to14.Margin = New System.Windows.Forms.Padding(4)
        Me.VSM5to14.MaxLength = 20
        Me.VSM5to14.Name = "VSM5to14"
        Me.VSM5to14.Size = New System.Drawing.Size(71, 22)
        Me.VSM5to14.TabIndex = 3873
        Me.VSM5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSM15to19
        '
        Me.VSM15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSM15to19.Location = New System.Drawing.Point(410, 143)
        Me.VSM15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.VSM15to19.MaxLength = 20
        Me.VSM15to19.Name = "VSM15to19"
        Me.VSM15to19.Size = New System.Drawing.Size(71, 22)
        Me.VSM15to19.TabIndex = 3874
        Me.VSM15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSM20Plus
        '
        Me.VSM20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSM20Plus.Location = New System.Drawing.Point(491, 143)
        Me.VSM20Plus.Margin = New System.Windows.Forms.Padding(4)
        Me.VSM20Plus.MaxLength = 20
        Me.VSM20Plus.Name = "VSM20Plus"
        Me.VSM20Plus.Size = New System.Drawing.Size(71, 22)
        Me.VSM20Plus.TabIndex = 3875
        Me.VSM20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSFTotal
        '
        Me.VSFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSFTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VSFTotal.Location = New System.Drawing.Point(572, 143)
        Me.VSFTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VSFTotal.MaxLength = 20
        Me.VSFTotal.Name = "VSFTotal"
        Me.VSFTotal.ReadOnly = True
        Me.VSFTotal.Size = New System.Drawing.Size(71, 22)
        Me.VSFTotal.TabIndex = 3
        Me.VSFTotal.TabStop = False
        Me.VSFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSFLT1
        '
        Me.VSFLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSFLT1.Location = New System.Drawing.Point(653, 143)
        Me.VSFLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.VSFLT1.MaxLength = 20
        Me.VSFLT1.Name = "VSFLT1"
        Me.VSFLT1.Size = New System.Drawing.Size(71, 22)
        Me.VSFLT1.TabIndex = 3876
        Me.VSFLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSF1to4
        '
        Me.VSF1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSF1to4.Location = New System.Drawing.Point(734, 143)
        Me.VSF1to4.Margin = New System.Windows.Forms.Padding(4)
        Me.VSF1to4.MaxLength = 20
        Me.VSF1to4.Name = "VSF1to4"
        Me.VSF1to4.Size = New System.Drawing.Size(71, 22)
        Me.VSF1to4.TabIndex = 3877
        Me.VSF1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSF5to14
        '
        Me.VSF5to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSF5to14.Location = New System.Drawing.Point(815, 143)
        Me.VSF5to14.Margin = New System.Windows.Forms.Padding(4)
        Me.VSF5to14.MaxLength = 20
        Me.VSF5to14.Name = "VSF5to14"
        Me.VSF5to14.Size = New System.Drawing.Size(71, 22)
        Me.VSF5to14.TabIndex = 3878
        Me.VSF5to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSF15to19
        '
        Me.VSF15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSF15to19.Location = New System.Drawing.Point(896, 143)
        Me.VSF15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.VSF15to19.MaxLength = 20
        Me.VSF15to19.Name = "VSF15to19"
        Me.VSF15to19.Size = New System.Drawing.Size(71, 22)
        Me.VSF15to19.TabIndex = 3879
        Me.VSF15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSF20Plus
        '
        Me.VSF20Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSF20Plus.Location = New System.Drawing.Point(977, 143)
        Me.VSF20Plus.Margin = New System.Windows.Forms.Padding(4)
        Me.VSF20Plus.MaxLength = 20
        Me.VSF20Plus.Name = "VSF20Plus"
        Me.VSF20Plus.Size = New System.Drawing.Size(71, 22)
        Me.VSF20Plus.TabIndex = 3880
        Me.VSF20Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSPreg
        '
        Me.VSPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSPreg.Location = New System.Drawing.Point(1058, 143)
        Me.VSPreg.Margin = New System.Windows.Forms.Padding(4)
        Me.VSPreg.MaxLength = 20
        Me.VSPreg.Name = "VSPreg"
        Me.VSPreg.Size = New System.Drawing.Size(71, 22)
        Me.VSPreg.TabIndex = 3881
        Me.VSPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSBreast
        '
        Me.VSBreast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSBreast.Location = New System.Drawing.Point(1139, 143)
        Me.VSBreast.Margin = New System.Windows.Forms.Padding(4)
        Me.VSBreast.MaxLength = 20
        Me.VSBreast.Name = "VSBreast"
        Me.VSBreast.Size = New System.Drawing.Size(71, 22)
        Me.VSBreast.TabIndex = 3882
        Me.VSBreast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSTarg
        '
        Me.VSTarg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSTarg.Location = New System.Drawing.Point(1253, 143)
        Me.VSTarg.Margin = New System.Windows.Forms.Padding(4)
        Me.VSTarg.MaxLength = 20
        Me.VSTarg.Name = "VSTarg"
        Me.VSTarg.Size = New System.Drawing.Size(71, 22)
        Me.VSTarg.TabIndex = 3883
        Me.VSTarg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSRM
        '
        Me.VSRM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSRM.Location = New System.Drawing.Point(1375, 143)
        Me.VSRM.Margin = New System.Windows.Forms.Padding(4)
        Me.VSRM.MaxLength = 20
        Me.VSRM.Name = "VSRM"
        Me.VSRM.Size = New System.Drawing.Size(69, 22)
        Me.VSRM.TabIndex = 3884
        Me.VSRM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label40, 18)
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 89)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(1466, 43)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = " [Num] Number of viral load tests from adult and pediatric ART patients conducted " & _
    "in the past 12 months with a viral load <1,000 copies/ml"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label51, 18)
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 177)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(1466, 43)
        Me.Label51.TabIndex = 3902
        Me.Label51.Text = "[Denom] Number of viral load tests performed from adults and children on ART with" & _
    "in the current reporting period"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'VSMLT1
        '
        Me.VSMLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSMLT1.Location = New System.Drawing.Point(167, 143)
        Me.VSMLT1.Margin = New System.Windows.Forms.Padding(4)
        Me.VSMLT1.MaxLength = 20
        Me.VSMLT1.Name = "VSMLT1"
        Me.VSMLT1.Size = New System.Drawing.Size(71, 22)
        Me.VSMLT1.TabIndex = 3871
        Me.VSMLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSMTotal
        '
        Me.VSMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSMTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VSMTotal.Location = New System.Drawing.Point(86, 143)
        Me.VSMTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VSMTotal.MaxLength = 20
        Me.VSMTotal.Name = "VSMTotal"
        Me.VSMTotal.ReadOnly = True
        Me.VSMTotal.Size = New System.Drawing.Size(71, 22)
        Me.VSMTotal.TabIndex = 2
        Me.VSMTotal.TabStop = False
        Me.VSMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSTotal
        '
        Me.VSTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VSTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VSTotal.Location = New System.Drawing.Point(5, 143)
        Me.VSTotal.Margin = New System.Windows.Forms.Padding(4)
        Me.VSTotal.MaxLength = 20
        Me.VSTotal.Name = "VSTotal"
        Me.VSTotal.ReadOnly = True
        Me.VSTotal.Size = New System.Drawing.Size(71, 22)
        Me.VSTotal.TabIndex = 1
        Me.VSTotal.TabStop = False
        Me.VSTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTTarg
        '
        Me.VTTarg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTTarg.Location = New System.Drawing.Point(1253, 233)
        Me.VTTarg.Margin = New System.Windows.Forms.Padding(4)
        Me.VTTarg.MaxLength = 20
        Me.VTTarg.Name = "VTTarg"
        Me.VTTarg.Size = New System.Drawing.Size(71, 22)
        Me.VTTarg.TabIndex = 3897
        Me.VTTarg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VTRM
        '
        Me.VTRM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VTRM.Location = New System.Drawing.Point(1374, 233)
        Me.VTRM.Margin = New System.Windows.Forms.Padding(4)
        Me.VTRM.MaxLength = 20
        Me.VTRM.Name = "VTRM"
        Me.VTRM.Size = New System.Drawing.Size(71, 22)
        Me.VTRM.TabIndex = 3898
        Me.VTRM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Location = New System.Drawing.Point(1216, 1)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label48, 2)
        Me.Label48.Size = New System.Drawing.Size(17, 87)
        Me.Label48.TabIndex = 3904
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Location = New System.Drawing.Point(1216, 133)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 43)
        Me.Label52.TabIndex = 3905
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Location = New System.Drawing.Point(1216, 221)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 46)
        Me.Label53.TabIndex = 3906
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(572, 45)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 43)
        Me.Label54.TabIndex = 3907
        Me.Label54.Text = "Total"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(1, 1)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label55, 2)
        Me.Label55.Size = New System.Drawing.Size(80, 87)
        Me.Label55.TabIndex = 142
        Me.Label55.Text = "Total"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HVLCase
        '
        Me.HVLCase.Controls.Add(Me.Button1)
        Me.HVLCase.Controls.Add(Me.cmdSave)
        Me.HVLCase.Controls.Add(Me.ComboBox3)
        Me.HVLCase.Controls.Add(Me.DateTimePicker1)
        Me.HVLCase.Controls.Add(Me.TextBox1)
        Me.HVLCase.Controls.Add(Me.ComboBox2)
        Me.HVLCase.Controls.Add(Me.Label117)
        Me.HVLCase.Controls.Add(Me.Label116)
        Me.HVLCase.Controls.Add(Me.Label115)
        Me.HVLCase.Controls.Add(Me.Label114)
        Me.HVLCase.Controls.Add(Me.ComboPatients)
        Me.HVLCase.Controls.Add(Me.Label113)
        Me.HVLCase.Location = New System.Drawing.Point(4, 28)
        Me.HVLCase.Name = "HVLCase"
        Me.HVLCase.Padding = New System.Windows.Forms.Padding(3)
        Me.HVLCase.Size = New System.Drawing.Size(1484, 807)
        Me.HVLCase.TabIndex = 4
        Me.HVLCase.Text = "HVL case by case"
        Me.HVLCase.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(956, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 39)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Sync PatientID"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(910, 185)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(111, 50)
        Me.cmdSave.TabIndex = 23
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "Pregnant", "BFeed"})
        Me.ComboBox3.Location = New System.Drawing.Point(1004, 103)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(92, 26)
        Me.ComboBox3.TabIndex = 22
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MMM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(344, 105)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(151, 22)
        Me.DateTimePicker1.TabIndex = 21
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(569, 105)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox1.TabIndex = 20
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Routine", "Targeted"})
        Me.ComboBox2.Location = New System.Drawing.Point(791, 103)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(98, 26)
        Me.ComboBox2.TabIndex = 19
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(289, 109)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(39, 18)
        Me.Label117.TabIndex = 18
        Me.Label117.Text = "Date"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(509, 106)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(50, 18)
        Me.Label116.TabIndex = 17
        Me.Label116.Text = "Result"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(683, 106)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(103, 18)
        Me.Label115.TabIndex = 16
        Me.Label115.Text = "Test Indication"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(910, 106)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(86, 18)
        Me.Label114.TabIndex = 15
        Me.Label114.Text = "Preg/Breast"
        '
        'ComboPatients
        '
        Me.ComboPatients.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPatients.FormattingEnabled = True
        Me.ComboPatients.Location = New System.Drawing.Point(80, 105)
        Me.ComboPatients.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboPatients.Name = "ComboPatients"
        Me.ComboPatients.Size = New System.Drawing.Size(201, 26)
        Me.ComboPatients.TabIndex = 13
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(5, 108)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(71, 18)
        Me.Label113.TabIndex = 14
        Me.Label113.Text = "Patient ID"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtFacilityID1)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.txtFacilityID)
        Me.Panel4.Controls.Add(Me.ComboFacility)
        Me.Panel4.Location = New System.Drawing.Point(5, 9)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1063, 102)
        Me.Panel4.TabIndex = 175
        '
        'txtFacilityID1
        '
        Me.txtFacilityID1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID1.Enabled = False
        Me.txtFacilityID1.Location = New System.Drawing.Point(552, 70)
        Me.txtFacilityID1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFacilityID1.Name = "txtFacilityID1"
        Me.txtFacilityID1.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID1.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(687, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(196, 96)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(97, 26)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2016", "2015", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(84, 59)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(97, 26)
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 90)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(248, 60)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(4)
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
        Me.ComboRegion.Location = New System.Drawing.Point(87, 17)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4)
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(321, 41)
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
        Me.txtFacilityID.Location = New System.Drawing.Point(623, 42)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(385, 36)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1141, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 37)
        Me.Button2.TabIndex = 177
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1141, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 37)
        Me.Button3.TabIndex = 178
        Me.Button3.Text = "Dataset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(1090, 111)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(38, 18)
        Me.Label118.TabIndex = 12
        Me.Label118.Text = "Year"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1175, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 179
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'frmLab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1315, 601)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmLab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmLab"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Lab.ResumeLayout(False)
        Me.Lab.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.PT.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.ViralLoad.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ViralLoad1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.HVLCase.ResumeLayout(False)
        Me.HVLCase.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
