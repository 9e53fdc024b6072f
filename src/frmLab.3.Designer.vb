Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(556, 37)
        Me.Label30.TabIndex = 260
        Me.Label30.Text = "Number of laboratorians who successfully completed an in-service training program"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 562)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 37)
        Me.Label31.TabIndex = 261
        Me.Label31.Text = "14."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab04
        '
        Me.Lab04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab04.Location = New System.Drawing.Point(934, 179)
        Me.Lab04.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab04.Name = "Lab04"
        Me.Lab04.Size = New System.Drawing.Size(92, 22)
        Me.Lab04.TabIndex = 3804
        Me.Lab04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab05
        '
        Me.Lab05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab05.Location = New System.Drawing.Point(934, 218)
        Me.Lab05.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab05.Name = "Lab05"
        Me.Lab05.Size = New System.Drawing.Size(92, 22)
        Me.Lab05.TabIndex = 3805
        Me.Lab05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab06
        '
        Me.Lab06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab06.Location = New System.Drawing.Point(934, 257)
        Me.Lab06.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab06.Name = "Lab06"
        Me.Lab06.Size = New System.Drawing.Size(92, 22)
        Me.Lab06.TabIndex = 3806
        Me.Lab06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab09
        '
        Me.Lab09.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab09.Location = New System.Drawing.Point(934, 374)
        Me.Lab09.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab09.Name = "Lab09"
        Me.Lab09.Size = New System.Drawing.Size(92, 22)
        Me.Lab09.TabIndex = 3809
        Me.Lab09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab10
        '
        Me.Lab10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab10.Location = New System.Drawing.Point(934, 413)
        Me.Lab10.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(92, 22)
        Me.Lab10.TabIndex = 3810
        Me.Lab10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab11
        '
        Me.Lab11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab11.Location = New System.Drawing.Point(934, 452)
        Me.Lab11.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(92, 22)
        Me.Lab11.TabIndex = 3811
        Me.Lab11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab12
        '
        Me.Lab12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab12.Location = New System.Drawing.Point(934, 491)
        Me.Lab12.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(92, 22)
        Me.Lab12.TabIndex = 3812
        Me.Lab12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab13
        '
        Me.Lab13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab13.Location = New System.Drawing.Point(934, 530)
        Me.Lab13.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(92, 22)
        Me.Lab13.TabIndex = 3813
        Me.Lab13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab02
        '
        Me.Lab02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab02.Location = New System.Drawing.Point(934, 101)
        Me.Lab02.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab02.Name = "Lab02"
        Me.Lab02.Size = New System.Drawing.Size(92, 22)
        Me.Lab02.TabIndex = 3802
        Me.Lab02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab08
        '
        Me.Lab08.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab08.Location = New System.Drawing.Point(934, 335)
        Me.Lab08.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab08.Name = "Lab08"
        Me.Lab08.Size = New System.Drawing.Size(92, 22)
        Me.Lab08.TabIndex = 3808
        Me.Lab08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lab14
        '
        Me.Lab14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab14.Location = New System.Drawing.Point(934, 569)
        Me.Lab14.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(92, 22)
        Me.Lab14.TabIndex = 3814
        Me.Lab14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PT
        '
        Me.PT.Controls.Add(Me.TableLayoutPanel7)
        Me.PT.Location = New System.Drawing.Point(4, 28)
        Me.PT.Margin = New System.Windows.Forms.Padding(4)
        Me.PT.Name = "PT"
        Me.PT.Padding = New System.Windows.Forms.Padding(4)
        Me.PT.Size = New System.Drawing.Size(1484, 807)
        Me.PT.TabIndex = 1
        Me.PT.Text = "Proficient testing"
        Me.PT.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 6
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 207.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.PTTB_Pass, 5, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.PTTB_test, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.PTCD4_Pass, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.PTCD4_Test, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.PTHIV_Pass, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label74, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label73, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label72, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label71, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label70, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label69, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label67, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label65, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label63, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label47, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.PTHIV_test, 0, 3)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(4, 11)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(1160, 181)
        Me.TableLayoutPanel7.TabIndex = 140
        '
        'PTTB_Pass
        '
        Me.PTTB_Pass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTTB_Pass.Location = New System.Drawing.Point(1005, 147)
        Me.PTTB_Pass.Margin = New System.Windows.Forms.Padding(4)
        Me.PTTB_Pass.MaxLength = 1
        Me.PTTB_Pass.Name = "PTTB_Pass"
        Me.PTTB_Pass.Size = New System.Drawing.Size(132, 22)
        Me.PTTB_Pass.TabIndex = 3856
        Me.PTTB_Pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PTTB_test
        '
        Me.PTTB_test.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTTB_test.Location = New System.Drawing.Point(801, 147)
        Me.PTTB_test.Margin = New System.Windows.Forms.Padding(4)
        Me.PTTB_test.MaxLength = 1
        Me.PTTB_test.Name = "PTTB_test"
        Me.PTTB_test.Size = New System.Drawing.Size(132, 22)
        Me.PTTB_test.TabIndex = 3855
        Me.PTTB_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PTCD4_Pass
        '
        Me.PTCD4_Pass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTCD4_Pass.Location = New System.Drawing.Point(609, 147)
        Me.PTCD4_Pass.Margin = New System.Windows.Forms.Padding(4)
        Me.PTCD4_Pass.MaxLength = 1
        Me.PTCD4_Pass.Name = "PTCD4_Pass"
        Me.PTCD4_Pass.Size = New System.Drawing.Size(132, 22)
        Me.PTCD4_Pass.TabIndex = 3854
        Me.PTCD4_Pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PTCD4_Test
        '
        Me.PTCD4_Test.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTCD4_Test.Location = New System.Drawing.Point(418, 147)
        Me.PTCD4_Test.Margin = New System.Windows.Forms.Padding(4)
        Me.PTCD4_Test.MaxLength = 1
        Me.PTCD4_Test.Name = "PTCD4_Test"
        Me.PTCD4_Test.Size = New System.Drawing.Size(132, 22)
        Me.PTCD4_Test.TabIndex = 3853
        Me.PTCD4_Test.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PTHIV_Pass
        '
        Me.PTHIV_Pass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTHIV_Pass.Location = New System.Drawing.Point(226, 147)
        Me.PTHIV_Pass.Margin = New System.Windows.Forms.Padding(4)
        Me.PTHIV_Pass.MaxLength = 1
        Me.PTHIV_Pass.Name = "PTHIV_Pass"
        Me.PTHIV_Pass.Size = New System.Drawing.Size(132, 22)
        Me.PTHIV_Pass.TabIndex = 3852
        Me.PTHIV_Pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(972, 71)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(199, 65)
        Me.Label74.TabIndex = 17
        Me.Label74.Text = "If yes                     (Pass=1 or Fail=0)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(771, 71)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(192, 65)
        Me.Label73.TabIndex = 16
        Me.Label73.Text = "Paricipated in Proficient testing (Yes=1, No=0)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(589, 71)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(173, 65)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "If yes                     (Pass=1 or Fail=0)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(388, 71)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(192, 65)
        Me.Label71.TabIndex = 14
        Me.Label71.Text = "Paricipated in Proficient testing (Yes=1, No=0)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(206, 71)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(173, 65)
        Me.Label70.TabIndex = 13
        Me.Label70.Text = "If yes                     (Pass=1 or Fail=0)"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(5, 71)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(192, 65)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Paricipated in Proficient testing (Yes=1, No=0)"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label67, 2)
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(771, 36)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(400, 34)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "TB diagnostics"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label65, 2)
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(388, 36)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(374, 34)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "CD4"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label63, 2)
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(5, 36)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(374, 34)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "HIV serologic/diagnostic testing"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label47, 6)
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 1)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(1166, 34)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Percentage of PEPFAR-supported laboratories and testing sites that participate an" &
    "d successfully pass in a proficiency testing (PT) program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PTHIV_test
        '
        Me.PTHIV_test.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PTHIV_test.Location = New System.Drawing.Point(35, 147)
        Me.PTHIV_test.Margin = New System.Windows.Forms.Padding(4)
        Me.PTHIV_test.MaxLength = 1
        Me.PTHIV_test.Name = "PTHIV_test"
        Me.PTHIV_test.Size = New System.Drawing.Size(132, 22)
        Me.PTHIV_test.TabIndex = 3851
        Me.PTHIV_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ViralLoad
        '
        Me.ViralLoad.Controls.Add(Me.TableLayoutPanel2)
        Me.ViralLoad.Location = New System.Drawing.Point(4, 28)
        Me.ViralLoad.Margin = New System.Windows.Forms.Padding(4)
        Me.ViralLoad.Name = "ViralLoad"
        Me.ViralLoad.Padding = New System.Windows.Forms.Padding(4)
        Me.ViralLoad.Size = New System.Drawing.Size(1484, 807)
        Me.ViralLoad.TabIndex = 3
        Me.ViralLoad.Text = "Viral Load"
        Me.ViralLoad.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 19
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 143.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PerSuppressedTotalSup, 18, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVTSup, 16, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTSup, 15, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTFSup, 14, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTMSup, 13, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTSup, 12, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTFSup, 11, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTMSup, 10, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVSSup, 8, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSSup, 7, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSFSup, 6, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSMSup, 5, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSSup, 4, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSFSup, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSMSup, 2, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.PerSuppressedTotal, 18, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVTTotal, 16, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTTotal, 15, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTFTotal, 14, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTMTotal, 13, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTTotal, 12, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTFTotal, 11, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTMTotal, 10, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVSTotal, 8, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSTotal, 7, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSFTotal, 6, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSMTotal, 5, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSTotal, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSFTotal, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSMTotal, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.SuppressedBFeed, 18, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVTBFeed_Total, 16, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTBFeed, 15, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTFBFeed, 14, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox206, 13, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTBFeed, 12, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTFBFeed, 11, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox203, 10, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVSBFeed_Total, 8, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSBFeed, 7, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSFBFeed, 6, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox199, 5, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSBfeed, 4, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSFBfeed, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox196, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.SuppressedPreg, 18, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVTPreg_Total, 16, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTPreg, 15, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTFPreg, 14, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox191, 13, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTPreg, 12, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTFPreg, 11, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox188, 10, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVSPreg_Total, 8, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSPreg, 7, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSFPreg, 6, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox184, 5, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSPreg, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSFPreg, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox181, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed50Plus, 18, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT50Plus_Total, 16, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT50Plus, 15, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF50Plus, 14, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM50Plus, 13, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT50Plus, 12, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF50Plus, 11, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM50Plus, 10, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS50Plus_Total, 8, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS50Plus, 7, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF50Plus, 6, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM50Plus, 5, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS50Plus, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF50Plus, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM50Plus, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed45to49, 18, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT45to49_Total, 16, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT45to49, 15, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF45to49, 14, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM45to49, 13, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT45to49, 12, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF45to49, 11, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM45to49, 10, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS45to49_Total, 8, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS45to49, 7, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF45to49, 6, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM45to49, 5, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS45to49, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF45to49, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM45to49, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed40to44, 18, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT40to44_Total, 16, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT40to44, 15, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF40to44, 14, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM40to44, 13, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT40to44, 12, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF40to44, 11, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM40to44, 10, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS40to44_Total, 8, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS40to44, 7, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF40to44, 6, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM40to44, 5, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS40to44, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF40to44, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM40to44, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed35to39, 18, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT35to39_Total, 16, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT35to39, 15, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF35to39, 14, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM35to39, 13, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT35to39, 12, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF35to39, 11, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM35to39, 10, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS35to39_Total, 8, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS35to39, 7, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF35to39, 6, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM35to39, 5, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS35to39, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF35to39, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM35to39, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed30to34, 18, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT30to34_Total, 16, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT30to34, 15, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF30to34, 14, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM30to34, 13, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT30to34, 12, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF30to34, 11, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM30to34, 10, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS30to34_Total, 8, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS30to34, 7, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF30to34, 6, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM30to34, 5, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS30to34, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF30to34, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM30to34, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed25to29, 18, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT25to29_Total, 16, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT25to29, 15, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT25to29, 12, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF25to29, 11, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM25to29, 10, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS25to29_Total, 8, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS25to29, 7, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF25to29, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM25to29, 5, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS25to29, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF25to29, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM25to29, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed20to24, 18, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT20to24_Total, 16, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT20to24, 15, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT20to24, 12, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF20to24, 11, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM20to24, 10, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS20to24_Total, 8, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS20to24, 7, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF20to24, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM20to24, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS20to24, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF20to24, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM20to24, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed15to19, 18, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT15to19_Total, 16, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT15to19, 15, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT15to19, 12, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF15to19, 11, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM15to19, 10, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS15to19_Total, 8, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS15to19, 7, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF15to19, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM15to19, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS15to19, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF15to19, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM15to19, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed10to14, 18, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT10to14_Total, 16, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT10to14, 15, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT10to14, 12, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF10to14, 11, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM10to14, 10, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS10to14_Total, 8, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS10to14, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF10to14, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM10to14, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS10to14, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF10to14, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM10to14, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed5to9, 18, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT5to9_Total, 16, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT5to9, 15, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF5to9, 14, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM5to9, 13, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT5to9, 12, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF5to9, 11, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM5to9, 10, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS5to9_Total, 8, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS5to9, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF5to9, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM5to9, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS5to9, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF5to9, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM5to9, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Suppressed1to4, 18, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVT1to4_Total, 16, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TVT1to4, 15, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVT1to4, 12, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTF1to4, 11, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTM1to4, 10, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVS1to4_Total, 8, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TVS1to4, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSF1to4, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSM1to4, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVS1to4, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSF1to4, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSM1to4, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.SuppressedLT1, 18, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVTLT1_Total, 16, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTLT1, 15, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTFLT1, 14, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTMLT1, 13, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTLT1, 12, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTFLT1, 11, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVTMLT1, 10, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RTVSLT1_Total, 8, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSLT1, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSFLT1, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TVSMLT1, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSLT1, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSFLT1, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RVSMLT1, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label112, 16, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label111, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label102, 10, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label82, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label84, 13, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label77, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label57, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label58, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label59, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label60, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label61, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label62, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label64, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label66, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label68, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label75, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label76, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label78, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label79, 0, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label80, 0, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Label81, 0, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label86, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label83, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label87, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label90, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label89, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label104, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label105, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label106, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label91, 11, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label92, 13, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label93, 14, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label94, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label88, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label97, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label95, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label96, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label98, 12, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label99, 15, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label100, 0, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Label103, 18, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label107, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label108, 17, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label101, 10, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label85, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label109, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label110, 18, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM25to29, 13, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF25to29, 14, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM20to24, 13, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF20to24, 14, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM15to19, 13, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF15to19, 14, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM10to14, 13, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF10to14, 14, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTM1to4, 13, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TVTF1to4, 14, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 7)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 20
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1473, 754)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'PerSuppressedTotalSup
        '
        Me.PerSuppressedTotalSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PerSuppressedTotalSup.BackColor = System.Drawing.SystemColors.Info
        Me.PerSuppressedTotalSup.Enabled = False
        Me.PerSuppressedTotalSup.Location = New System.Drawing.Point(1374, 720)
        Me.PerSuppressedTotalSup.Margin = New System.Windows.Forms.Padding(4)
        Me.PerSuppressedTotalSup.MaxLength = 20
        Me.PerSuppressedTotalSup.Name = "PerSuppressedTotalSup"
        Me.PerSuppressedTotalSup.Size = New System.Drawing.Size(71, 22)
        Me.PerSuppressedTotalSup.TabIndex = 4147
        Me.PerSuppressedTotalSup.TabStop = False
        Me.PerSuppressedTotalSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PerSuppressedTotalSup.Visible = False
        '
        'RTVTSup
        '
        Me.RTVTSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RTVTSup.BackColor = System.Drawing.SystemColors.Info
        Me.RTVTSup.Enabled = False
        Me.RTVTSup.Location = New System.Drawing.Point(1250, 720)
        Me.RTVTSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RTVTSup.MaxLength = 20
        Me.RTVTSup.Name = "RTVTSup"
        Me.RTVTSup.Size = New System.Drawing.Size(71, 22)
        Me.RTVTSup.TabIndex = 4146
        Me.RTVTSup.TabStop = False
        Me.RTVTSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RTVTSup.Visible = False
        '
        'TVTSup
        '
        Me.TVTSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVTSup.Enabled = False
        Me.TVTSup.Location = New System.Drawing.Point(1168, 720)
        Me.TVTSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTSup.MaxLength = 20
        Me.TVTSup.Name = "TVTSup"
        Me.TVTSup.Size = New System.Drawing.Size(71, 22)
        Me.TVTSup.TabIndex = 4145
        Me.TVTSup.TabStop = False
        Me.TVTSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TVTSup.Visible = False
        '
        'TVTFSup
        '
        Me.TVTFSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTFSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVTFSup.Enabled = False
        Me.TVTFSup.Location = New System.Drawing.Point(1086, 720)
        Me.TVTFSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTFSup.MaxLength = 20
        Me.TVTFSup.Name = "TVTFSup"
        Me.TVTFSup.Size = New System.Drawing.Size(71, 22)
        Me.TVTFSup.TabIndex = 4144
        Me.TVTFSup.TabStop = False
        Me.TVTFSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TVTFSup.Visible = False
        '
        'TVTMSup
        '
        Me.TVTMSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVTMSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVTMSup.Enabled = False
        Me.TVTMSup.Location = New System.Drawing.Point(1004, 720)
        Me.TVTMSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVTMSup.MaxLength = 20
        Me.TVTMSup.Name = "TVTMSup"
        Me.TVTMSup.Size = New System.Drawing.Size(71, 22)
        Me.TVTMSup.TabIndex = 4143
        Me.TVTMSup.TabStop = False
        Me.TVTMSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TVTMSup.Visible = False
        '
        'RVTSup
        '
        Me.RVTSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTSup.BackColor = System.Drawing.SystemColors.Info
        Me.RVTSup.Enabled = False
        Me.RVTSup.Location = New System.Drawing.Point(922, 720)
        Me.RVTSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RVTSup.MaxLength = 20
        Me.RVTSup.Name = "RVTSup"
        Me.RVTSup.Size = New System.Drawing.Size(71, 22)
        Me.RVTSup.TabIndex = 4142
        Me.RVTSup.TabStop = False
        Me.RVTSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RVTSup.Visible = False
        '
        'RVTFSup
        '
        Me.RVTFSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTFSup.BackColor = System.Drawing.SystemColors.Info
        Me.RVTFSup.Enabled = False
        Me.RVTFSup.Location = New System.Drawing.Point(840, 720)
        Me.RVTFSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RVTFSup.MaxLength = 20
        Me.RVTFSup.Name = "RVTFSup"
        Me.RVTFSup.Size = New System.Drawing.Size(71, 22)
        Me.RVTFSup.TabIndex = 4141
        Me.RVTFSup.TabStop = False
        Me.RVTFSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RVTFSup.Visible = False
        '
        'RVTMSup
        '
        Me.RVTMSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVTMSup.BackColor = System.Drawing.SystemColors.Info
        Me.RVTMSup.Enabled = False
        Me.RVTMSup.Location = New System.Drawing.Point(758, 720)
        Me.RVTMSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RVTMSup.MaxLength = 20
        Me.RVTMSup.Name = "RVTMSup"
        Me.RVTMSup.Size = New System.Drawing.Size(71, 22)
        Me.RVTMSup.TabIndex = 4140
        Me.RVTMSup.TabStop = False
        Me.RVTMSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RVTMSup.Visible = False
        '
        'RTVSSup
        '
        Me.RTVSSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RTVSSup.BackColor = System.Drawing.SystemColors.Info
        Me.RTVSSup.Enabled = False
        Me.RTVSSup.Location = New System.Drawing.Point(659, 720)
        Me.RTVSSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RTVSSup.MaxLength = 20
        Me.RTVSSup.Name = "RTVSSup"
        Me.RTVSSup.Size = New System.Drawing.Size(71, 22)
        Me.RTVSSup.TabIndex = 4139
        Me.RTVSSup.TabStop = False
        Me.RTVSSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSSup
        '
        Me.TVSSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVSSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVSSup.Enabled = False
        Me.TVSSup.Location = New System.Drawing.Point(577, 720)
        Me.TVSSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVSSup.MaxLength = 20
        Me.TVSSup.Name = "TVSSup"
        Me.TVSSup.Size = New System.Drawing.Size(71, 22)
        Me.TVSSup.TabIndex = 4138
        Me.TVSSup.TabStop = False
        Me.TVSSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSFSup
        '
        Me.TVSFSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVSFSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVSFSup.Enabled = False
        Me.TVSFSup.Location = New System.Drawing.Point(495, 720)
        Me.TVSFSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVSFSup.MaxLength = 20
        Me.TVSFSup.Name = "TVSFSup"
        Me.TVSFSup.Size = New System.Drawing.Size(71, 22)
        Me.TVSFSup.TabIndex = 4137
        Me.TVSFSup.TabStop = False
        Me.TVSFSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSMSup
        '
        Me.TVSMSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVSMSup.BackColor = System.Drawing.SystemColors.Info
        Me.TVSMSup.Enabled = False
        Me.TVSMSup.Location = New System.Drawing.Point(413, 720)
        Me.TVSMSup.Margin = New System.Windows.Forms.Padding(4)
        Me.TVSMSup.MaxLength = 20
        Me.TVSMSup.Name = "TVSMSup"
        Me.TVSMSup.Size = New System.Drawing.Size(71, 22)
        Me.TVSMSup.TabIndex = 4136
        Me.TVSMSup.TabStop = False
        Me.TVSMSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSSup
        '
        Me.RVSSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RVSSup.BackColor = System.Drawing.SystemColors.Info
        Me.RVSSup.Enabled = False
        Me.RVSSup.Location = New System.Drawing.Point(331, 720)
        Me.RVSSup.Margin = New System.Windows.Forms.Padding(4)
        Me.RVSSup.MaxLength = 20
        Me.RVSSup.Name = "RVSSup"
        Me.RVSSup.Size = New System.Drawing.Size(71, 22)
        Me.RVSSup.TabIndex = 4135
        Me.RVSSup.TabStop = False
        Me.RVSSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFSup
        '
        Me.RVSFSup.Anchor = System.Windows.Forms.AnchorStyles.None
    End Sub
End Class
