Partial Class frmCCS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenCryo_45to49, 9, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_15to19, 3, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_20to24, 4, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label102, 0, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_45to49, 9, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_40to44, 8, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_50Plus, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_40to44, 8, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_45to49, 9, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_35to39, 7, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_30to34, 6, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenLEEP_25to29, 5, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenThermo_45to49, 9, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenThermo_15to19, 3, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenThermo_20to24, 4, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_35to39, 7, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenThermo_25to29, 5, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenThermo_30to34, 6, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_CCS_TX, 2, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatNeg_Total, 15, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatNeg_45to49, 9, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatPos_45to49, 9, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatNeg_20to24, 4, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenPos_45to49, 9, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatSusp_40to44, 8, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatNeg_35to39, 7, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatPos_35to39, 7, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatSusp_35to39, 7, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatNeg_30to34, 6, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatPos_30to34, 6, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatSusp_30to34, 6, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenSusp_20to24, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenPos_25to29, 5, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenSusp_25to29, 5, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenNeg_30to34, 6, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenPos_30to34, 6, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenSusp_30to34, 6, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenSusp_35to39, 7, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenNeg_40to44, 8, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenPos_40to44, 8, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenNeg_45to49, 9, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenNeg_50Plus, 10, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenPos_50Plus, 10, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_15to19, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_15to19, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_15to19, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_20to24, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_20to24, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_50Plus, 10, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_20to24, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_25to29, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_25to29, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_30to34, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_30to34, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenSusp_30to34, 6, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_35to39, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_35to39, 7, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_40to44, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_40to44, 8, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenNeg_45to49, 9, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FirstScreenPos_45to49, 9, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.RescreenTotal, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.PostTreatTotal, 2, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_CCS_Screen, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label69, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label68, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label67, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label74, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label75, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label73, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label76, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label72, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label77, 15, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label117, 2, 5)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(54, 244)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 36
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(3403, 2537)
        Me.TableLayoutPanel3.TabIndex = 10
        '
        'PostTreatThermo_65Plus
        '
        Me.PostTreatThermo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatThermo_65Plus.Location = New System.Drawing.Point(3067, 2481)
        Me.PostTreatThermo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatThermo_65Plus.Name = "PostTreatThermo_65Plus"
        Me.PostTreatThermo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatThermo_65Plus.TabIndex = 216
        Me.PostTreatThermo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatThermo_60to64
        '
        Me.PostTreatThermo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatThermo_60to64.Location = New System.Drawing.Point(2896, 2481)
        Me.PostTreatThermo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatThermo_60to64.Name = "PostTreatThermo_60to64"
        Me.PostTreatThermo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatThermo_60to64.TabIndex = 215
        Me.PostTreatThermo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatThermo_55to59
        '
        Me.PostTreatThermo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatThermo_55to59.Location = New System.Drawing.Point(2725, 2481)
        Me.PostTreatThermo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatThermo_55to59.Name = "PostTreatThermo_55to59"
        Me.PostTreatThermo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatThermo_55to59.TabIndex = 214
        Me.PostTreatThermo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatThermo_50to54
        '
        Me.PostTreatThermo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatThermo_50to54.Location = New System.Drawing.Point(2554, 2481)
        Me.PostTreatThermo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatThermo_50to54.Name = "PostTreatThermo_50to54"
        Me.PostTreatThermo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatThermo_50to54.TabIndex = 213
        Me.PostTreatThermo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatLEEP_65Plus
        '
        Me.PostTreatLEEP_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatLEEP_65Plus.Location = New System.Drawing.Point(3067, 2408)
        Me.PostTreatLEEP_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatLEEP_65Plus.Name = "PostTreatLEEP_65Plus"
        Me.PostTreatLEEP_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatLEEP_65Plus.TabIndex = 212
        Me.PostTreatLEEP_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatLEEP_60to64
        '
        Me.PostTreatLEEP_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatLEEP_60to64.Location = New System.Drawing.Point(2896, 2408)
        Me.PostTreatLEEP_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatLEEP_60to64.Name = "PostTreatLEEP_60to64"
        Me.PostTreatLEEP_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatLEEP_60to64.TabIndex = 211
        Me.PostTreatLEEP_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatLEEP_55to59
        '
        Me.PostTreatLEEP_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatLEEP_55to59.Location = New System.Drawing.Point(2725, 2408)
        Me.PostTreatLEEP_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatLEEP_55to59.Name = "PostTreatLEEP_55to59"
        Me.PostTreatLEEP_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatLEEP_55to59.TabIndex = 210
        Me.PostTreatLEEP_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatLEEP_50to54
        '
        Me.PostTreatLEEP_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatLEEP_50to54.Location = New System.Drawing.Point(2554, 2408)
        Me.PostTreatLEEP_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatLEEP_50to54.Name = "PostTreatLEEP_50to54"
        Me.PostTreatLEEP_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatLEEP_50to54.TabIndex = 209
        Me.PostTreatLEEP_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatCryo_65Plus
        '
        Me.PostTreatCryo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatCryo_65Plus.Location = New System.Drawing.Point(3067, 2335)
        Me.PostTreatCryo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatCryo_65Plus.Name = "PostTreatCryo_65Plus"
        Me.PostTreatCryo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatCryo_65Plus.TabIndex = 208
        Me.PostTreatCryo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatCryo_55to59
        '
        Me.PostTreatCryo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatCryo_55to59.Location = New System.Drawing.Point(2725, 2335)
        Me.PostTreatCryo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatCryo_55to59.Name = "PostTreatCryo_55to59"
        Me.PostTreatCryo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatCryo_55to59.TabIndex = 206
        Me.PostTreatCryo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatCryo_50to54
        '
        Me.PostTreatCryo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatCryo_50to54.Location = New System.Drawing.Point(2554, 2335)
        Me.PostTreatCryo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatCryo_50to54.Name = "PostTreatCryo_50to54"
        Me.PostTreatCryo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatCryo_50to54.TabIndex = 205
        Me.PostTreatCryo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenThermo_65Plus
        '
        Me.RescreenThermo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenThermo_65Plus.Location = New System.Drawing.Point(3067, 2159)
        Me.RescreenThermo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenThermo_65Plus.Name = "RescreenThermo_65Plus"
        Me.RescreenThermo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenThermo_65Plus.TabIndex = 204
        Me.RescreenThermo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenThermo_60to64
        '
        Me.RescreenThermo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenThermo_60to64.Location = New System.Drawing.Point(2896, 2159)
        Me.RescreenThermo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenThermo_60to64.Name = "RescreenThermo_60to64"
        Me.RescreenThermo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenThermo_60to64.TabIndex = 203
        Me.RescreenThermo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatCryo_60to64
        '
        Me.PostTreatCryo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatCryo_60to64.Location = New System.Drawing.Point(2896, 2335)
        Me.PostTreatCryo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatCryo_60to64.Name = "PostTreatCryo_60to64"
        Me.PostTreatCryo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatCryo_60to64.TabIndex = 207
        Me.PostTreatCryo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenThermo_55to59
        '
        Me.RescreenThermo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenThermo_55to59.Location = New System.Drawing.Point(2725, 2159)
        Me.RescreenThermo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenThermo_55to59.Name = "RescreenThermo_55to59"
        Me.RescreenThermo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenThermo_55to59.TabIndex = 202
        Me.RescreenThermo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenThermo_50to54
        '
        Me.RescreenThermo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenThermo_50to54.Location = New System.Drawing.Point(2554, 2159)
        Me.RescreenThermo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenThermo_50to54.Name = "RescreenThermo_50to54"
        Me.RescreenThermo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenThermo_50to54.TabIndex = 201
        Me.RescreenThermo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenLEEP_65Plus
        '
        Me.RescreenLEEP_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenLEEP_65Plus.Location = New System.Drawing.Point(3067, 2086)
        Me.RescreenLEEP_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenLEEP_65Plus.Name = "RescreenLEEP_65Plus"
        Me.RescreenLEEP_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenLEEP_65Plus.TabIndex = 200
        Me.RescreenLEEP_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenLEEP_60to64
        '
        Me.RescreenLEEP_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenLEEP_60to64.Location = New System.Drawing.Point(2896, 2086)
        Me.RescreenLEEP_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenLEEP_60to64.Name = "RescreenLEEP_60to64"
        Me.RescreenLEEP_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenLEEP_60to64.TabIndex = 199
        Me.RescreenLEEP_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenLEEP_55to59
        '
        Me.RescreenLEEP_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenLEEP_55to59.Location = New System.Drawing.Point(2725, 2086)
        Me.RescreenLEEP_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenLEEP_55to59.Name = "RescreenLEEP_55to59"
        Me.RescreenLEEP_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenLEEP_55to59.TabIndex = 198
        Me.RescreenLEEP_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenLEEP_50to54
        '
        Me.RescreenLEEP_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenLEEP_50to54.Location = New System.Drawing.Point(2554, 2086)
        Me.RescreenLEEP_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenLEEP_50to54.Name = "RescreenLEEP_50to54"
        Me.RescreenLEEP_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenLEEP_50to54.TabIndex = 197
        Me.RescreenLEEP_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenCryo_65Plus
        '
        Me.RescreenCryo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenCryo_65Plus.Location = New System.Drawing.Point(3067, 2013)
        Me.RescreenCryo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenCryo_65Plus.Name = "RescreenCryo_65Plus"
        Me.RescreenCryo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenCryo_65Plus.TabIndex = 196
        Me.RescreenCryo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenCryo_60to64
        '
        Me.RescreenCryo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenCryo_60to64.Location = New System.Drawing.Point(2896, 2013)
        Me.RescreenCryo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenCryo_60to64.Name = "RescreenCryo_60to64"
        Me.RescreenCryo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenCryo_60to64.TabIndex = 195
        Me.RescreenCryo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenCryo_55to59
        '
        Me.RescreenCryo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenCryo_55to59.Location = New System.Drawing.Point(2725, 2013)
        Me.RescreenCryo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenCryo_55to59.Name = "RescreenCryo_55to59"
        Me.RescreenCryo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenCryo_55to59.TabIndex = 194
        Me.RescreenCryo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenCryo_50to54
        '
        Me.RescreenCryo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenCryo_50to54.Location = New System.Drawing.Point(2554, 2013)
        Me.RescreenCryo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenCryo_50to54.Name = "RescreenCryo_50to54"
        Me.RescreenCryo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenCryo_50to54.TabIndex = 193
        Me.RescreenCryo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenThermo_65Plus
        '
        Me.FirstScreenThermo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenThermo_65Plus.Location = New System.Drawing.Point(3067, 1837)
        Me.FirstScreenThermo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenThermo_65Plus.Name = "FirstScreenThermo_65Plus"
        Me.FirstScreenThermo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenThermo_65Plus.TabIndex = 192
        Me.FirstScreenThermo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenThermo_60to64
        '
        Me.FirstScreenThermo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenThermo_60to64.Location = New System.Drawing.Point(2896, 1837)
        Me.FirstScreenThermo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenThermo_60to64.Name = "FirstScreenThermo_60to64"
        Me.FirstScreenThermo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenThermo_60to64.TabIndex = 191
        Me.FirstScreenThermo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenThermo_55to59
        '
        Me.FirstScreenThermo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenThermo_55to59.Location = New System.Drawing.Point(2725, 1837)
        Me.FirstScreenThermo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenThermo_55to59.Name = "FirstScreenThermo_55to59"
        Me.FirstScreenThermo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenThermo_55to59.TabIndex = 190
        Me.FirstScreenThermo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenThermo_50to54
        '
        Me.FirstScreenThermo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenThermo_50to54.Location = New System.Drawing.Point(2554, 1837)
        Me.FirstScreenThermo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenThermo_50to54.Name = "FirstScreenThermo_50to54"
        Me.FirstScreenThermo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenThermo_50to54.TabIndex = 189
        Me.FirstScreenThermo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenLEEP_65Plus
        '
        Me.FirstScreenLEEP_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenLEEP_65Plus.Location = New System.Drawing.Point(3067, 1764)
        Me.FirstScreenLEEP_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenLEEP_65Plus.Name = "FirstScreenLEEP_65Plus"
        Me.FirstScreenLEEP_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenLEEP_65Plus.TabIndex = 188
        Me.FirstScreenLEEP_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenLEEP_60to64
        '
        Me.FirstScreenLEEP_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenLEEP_60to64.Location = New System.Drawing.Point(2896, 1764)
        Me.FirstScreenLEEP_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenLEEP_60to64.Name = "FirstScreenLEEP_60to64"
        Me.FirstScreenLEEP_60to64.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenLEEP_60to64.TabIndex = 187
        Me.FirstScreenLEEP_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenLEEP_55to59
        '
        Me.FirstScreenLEEP_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenLEEP_55to59.Location = New System.Drawing.Point(2725, 1764)
        Me.FirstScreenLEEP_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenLEEP_55to59.Name = "FirstScreenLEEP_55to59"
        Me.FirstScreenLEEP_55to59.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenLEEP_55to59.TabIndex = 186
        Me.FirstScreenLEEP_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenCryo_55to59
        '
        Me.FirstScreenCryo_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenCryo_55to59.Location = New System.Drawing.Point(2725, 1691)
        Me.FirstScreenCryo_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenCryo_55to59.Name = "FirstScreenCryo_55to59"
        Me.FirstScreenCryo_55to59.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenCryo_55to59.TabIndex = 182
        Me.FirstScreenCryo_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenLEEP_50to54
        '
        Me.FirstScreenLEEP_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenLEEP_50to54.Location = New System.Drawing.Point(2554, 1764)
        Me.FirstScreenLEEP_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenLEEP_50to54.Name = "FirstScreenLEEP_50to54"
        Me.FirstScreenLEEP_50to54.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenLEEP_50to54.TabIndex = 185
        Me.FirstScreenLEEP_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenCryo_65Plus
        '
        Me.FirstScreenCryo_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenCryo_65Plus.Location = New System.Drawing.Point(3067, 1691)
        Me.FirstScreenCryo_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenCryo_65Plus.Name = "FirstScreenCryo_65Plus"
        Me.FirstScreenCryo_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenCryo_65Plus.TabIndex = 184
        Me.FirstScreenCryo_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(3055, 1430)
        Me.Label137.Margin = New System.Windows.Forms.Padding(0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(170, 97)
        Me.Label137.TabIndex = 282
        Me.Label137.Text = "65+ years"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(2884, 1430)
        Me.Label136.Margin = New System.Windows.Forms.Padding(0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(170, 97)
        Me.Label136.TabIndex = 282
        Me.Label136.Text = "60-64 years"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstScreenCryo_60to64
        '
        Me.FirstScreenCryo_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenCryo_60to64.Location = New System.Drawing.Point(2896, 1691)
        Me.FirstScreenCryo_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenCryo_60to64.Name = "FirstScreenCryo_60to64"
        Me.FirstScreenCryo_60to64.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenCryo_60to64.TabIndex = 183
        Me.FirstScreenCryo_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(2713, 1430)
        Me.Label135.Margin = New System.Windows.Forms.Padding(0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(170, 97)
        Me.Label135.TabIndex = 282
        Me.Label135.Text = "55-59 years"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(2542, 1430)
        Me.Label134.Margin = New System.Windows.Forms.Padding(0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(170, 97)
        Me.Label134.TabIndex = 282
        Me.Label134.Text = "50-54 years"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstScreenCryo_50to54
        '
        Me.FirstScreenCryo_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenCryo_50to54.Location = New System.Drawing.Point(2554, 1691)
        Me.FirstScreenCryo_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenCryo_50to54.Name = "FirstScreenCryo_50to54"
        Me.FirstScreenCryo_50to54.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenCryo_50to54.TabIndex = 181
        Me.FirstScreenCryo_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatSusp_65Plus
        '
        Me.PostTreatSusp_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatSusp_65Plus.Location = New System.Drawing.Point(3067, 1203)
        Me.PostTreatSusp_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatSusp_65Plus.Name = "PostTreatSusp_65Plus"
        Me.PostTreatSusp_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatSusp_65Plus.TabIndex = 180
        Me.PostTreatSusp_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenSusp_65Plus
        '
        Me.RescreenSusp_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenSusp_65Plus.Location = New System.Drawing.Point(3067, 876)
        Me.RescreenSusp_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenSusp_65Plus.Name = "RescreenSusp_65Plus"
        Me.RescreenSusp_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenSusp_65Plus.TabIndex = 168
        Me.RescreenSusp_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatSusp_60to64
        '
        Me.PostTreatSusp_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatSusp_60to64.Location = New System.Drawing.Point(2896, 1203)
        Me.PostTreatSusp_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatSusp_60to64.Name = "PostTreatSusp_60to64"
        Me.PostTreatSusp_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatSusp_60to64.TabIndex = 179
        Me.PostTreatSusp_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenSusp_60to64
        '
        Me.RescreenSusp_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenSusp_60to64.Location = New System.Drawing.Point(2896, 876)
        Me.RescreenSusp_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenSusp_60to64.Name = "RescreenSusp_60to64"
        Me.RescreenSusp_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenSusp_60to64.TabIndex = 167
        Me.RescreenSusp_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatSusp_55to59
        '
        Me.PostTreatSusp_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatSusp_55to59.Location = New System.Drawing.Point(2725, 1203)
        Me.PostTreatSusp_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatSusp_55to59.Name = "PostTreatSusp_55to59"
        Me.PostTreatSusp_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatSusp_55to59.TabIndex = 178
        Me.PostTreatSusp_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatSusp_50to54
        '
        Me.PostTreatSusp_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatSusp_50to54.Location = New System.Drawing.Point(2554, 1203)
        Me.PostTreatSusp_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatSusp_50to54.Name = "PostTreatSusp_50to54"
        Me.PostTreatSusp_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatSusp_50to54.TabIndex = 177
        Me.PostTreatSusp_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatPos_65Plus
        '
        Me.PostTreatPos_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatPos_65Plus.Location = New System.Drawing.Point(3067, 1130)
        Me.PostTreatPos_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatPos_65Plus.Name = "PostTreatPos_65Plus"
        Me.PostTreatPos_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatPos_65Plus.TabIndex = 176
        Me.PostTreatPos_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenSusp_55to59
        '
        Me.RescreenSusp_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenSusp_55to59.Location = New System.Drawing.Point(2725, 876)
        Me.RescreenSusp_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenSusp_55to59.Name = "RescreenSusp_55to59"
        Me.RescreenSusp_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenSusp_55to59.TabIndex = 166
        Me.RescreenSusp_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenSusp_50to54
        '
        Me.RescreenSusp_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenSusp_50to54.Location = New System.Drawing.Point(2554, 876)
        Me.RescreenSusp_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenSusp_50to54.Name = "RescreenSusp_50to54"
        Me.RescreenSusp_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenSusp_50to54.TabIndex = 165
        Me.RescreenSusp_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenPos_65Plus
        '
        Me.RescreenPos_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenPos_65Plus.Location = New System.Drawing.Point(3067, 803)
        Me.RescreenPos_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenPos_65Plus.Name = "RescreenPos_65Plus"
        Me.RescreenPos_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenPos_65Plus.TabIndex = 164
        Me.RescreenPos_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatPos_60to64
        '
        Me.PostTreatPos_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatPos_60to64.Location = New System.Drawing.Point(2896, 1130)
        Me.PostTreatPos_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatPos_60to64.Name = "PostTreatPos_60to64"
        Me.PostTreatPos_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatPos_60to64.TabIndex = 175
        Me.PostTreatPos_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatPos_55to59
        '
        Me.PostTreatPos_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatPos_55to59.Location = New System.Drawing.Point(2725, 1130)
        Me.PostTreatPos_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatPos_55to59.Name = "PostTreatPos_55to59"
        Me.PostTreatPos_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatPos_55to59.TabIndex = 174
        Me.PostTreatPos_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenPos_60to64
        '
        Me.RescreenPos_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenPos_60to64.Location = New System.Drawing.Point(2896, 803)
        Me.RescreenPos_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenPos_60to64.Name = "RescreenPos_60to64"
        Me.RescreenPos_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenPos_60to64.TabIndex = 163
        Me.RescreenPos_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenPos_55to59
        '
        Me.RescreenPos_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenPos_55to59.Location = New System.Drawing.Point(2725, 803)
        Me.RescreenPos_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenPos_55to59.Name = "RescreenPos_55to59"
        Me.RescreenPos_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenPos_55to59.TabIndex = 162
        Me.RescreenPos_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatPos_50to54
        '
        Me.PostTreatPos_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatPos_50to54.Location = New System.Drawing.Point(2554, 1130)
        Me.PostTreatPos_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatPos_50to54.Name = "PostTreatPos_50to54"
        Me.PostTreatPos_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatPos_50to54.TabIndex = 173
        Me.PostTreatPos_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatNeg_65Plus
        '
        Me.PostTreatNeg_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatNeg_65Plus.Location = New System.Drawing.Point(3067, 1052)
        Me.PostTreatNeg_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatNeg_65Plus.Name = "PostTreatNeg_65Plus"
        Me.PostTreatNeg_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatNeg_65Plus.TabIndex = 172
        Me.PostTreatNeg_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatNeg_60to64
        '
        Me.PostTreatNeg_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatNeg_60to64.Location = New System.Drawing.Point(2896, 1052)
        Me.PostTreatNeg_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatNeg_60to64.Name = "PostTreatNeg_60to64"
        Me.PostTreatNeg_60to64.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatNeg_60to64.TabIndex = 171
        Me.PostTreatNeg_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostTreatNeg_55to59
        '
        Me.PostTreatNeg_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatNeg_55to59.Location = New System.Drawing.Point(2725, 1052)
        Me.PostTreatNeg_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatNeg_55to59.Name = "PostTreatNeg_55to59"
        Me.PostTreatNeg_55to59.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatNeg_55to59.TabIndex = 170
        Me.PostTreatNeg_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(3055, 147)
        Me.Label124.Margin = New System.Windows.Forms.Padding(0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(170, 97)
        Me.Label124.TabIndex = 262
        Me.Label124.Text = "65+ years"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PostTreatNeg_50to54
        '
        Me.PostTreatNeg_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostTreatNeg_50to54.Location = New System.Drawing.Point(2554, 1052)
        Me.PostTreatNeg_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.PostTreatNeg_50to54.Name = "PostTreatNeg_50to54"
        Me.PostTreatNeg_50to54.Size = New System.Drawing.Size(146, 38)
        Me.PostTreatNeg_50to54.TabIndex = 169
        Me.PostTreatNeg_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(2884, 147)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(170, 97)
        Me.Label97.TabIndex = 262
        Me.Label97.Text = "60-64 years"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RescreenPos_50to54
        '
        Me.RescreenPos_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenPos_50to54.Location = New System.Drawing.Point(2554, 803)
        Me.RescreenPos_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenPos_50to54.Name = "RescreenPos_50to54"
        Me.RescreenPos_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenPos_50to54.TabIndex = 161
        Me.RescreenPos_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenNeg_65Plus
        '
        Me.RescreenNeg_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenNeg_65Plus.Location = New System.Drawing.Point(3067, 730)
        Me.RescreenNeg_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenNeg_65Plus.Name = "RescreenNeg_65Plus"
        Me.RescreenNeg_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.RescreenNeg_65Plus.TabIndex = 160
        Me.RescreenNeg_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(2713, 147)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(170, 97)
        Me.Label86.TabIndex = 262
        Me.Label86.Text = "55-59 years"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(2542, 147)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(170, 97)
        Me.Label78.TabIndex = 262
        Me.Label78.Text = "50-54 years"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstScreenSusp_65Plus
        '
        Me.FirstScreenSusp_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenSusp_65Plus.Location = New System.Drawing.Point(3067, 554)
        Me.FirstScreenSusp_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenSusp_65Plus.Name = "FirstScreenSusp_65Plus"
        Me.FirstScreenSusp_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenSusp_65Plus.TabIndex = 156
        Me.FirstScreenSusp_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RescreenNeg_60to64
        '
        Me.RescreenNeg_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenNeg_60to64.Location = New System.Drawing.Point(2896, 730)
        Me.RescreenNeg_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenNeg_60to64.Name = "RescreenNeg_60to64"
        Me.RescreenNeg_60to64.Size = New System.Drawing.Size(146, 38)
        Me.RescreenNeg_60to64.TabIndex = 159
        Me.RescreenNeg_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenSusp_60to64
        '
        Me.FirstScreenSusp_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenSusp_60to64.Location = New System.Drawing.Point(2896, 554)
        Me.FirstScreenSusp_60to64.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenSusp_60to64.Name = "FirstScreenSusp_60to64"
        Me.FirstScreenSusp_60to64.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenSusp_60to64.TabIndex = 155
        Me.FirstScreenSusp_60to64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(1003, 713)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label121, 3)
        Me.Label121.Size = New System.Drawing.Size(170, 218)
        Me.Label121.TabIndex = 306
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(1003, 1035)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label122, 3)
        Me.Label122.Size = New System.Drawing.Size(170, 218)
        Me.Label122.TabIndex = 307
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(1003, 1674)
        Me.Label123.Margin = New System.Windows.Forms.Padding(0)
        Me.Label123.Name = "Label123"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label123, 3)
        Me.Label123.Size = New System.Drawing.Size(170, 218)
        Me.Label123.TabIndex = 308
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RescreenNeg_55to59
        '
        Me.RescreenNeg_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenNeg_55to59.Location = New System.Drawing.Point(2725, 730)
        Me.RescreenNeg_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenNeg_55to59.Name = "RescreenNeg_55to59"
        Me.RescreenNeg_55to59.Size = New System.Drawing.Size(146, 38)
        Me.RescreenNeg_55to59.TabIndex = 158
        Me.RescreenNeg_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(1003, 1996)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label119, 3)
        Me.Label119.Size = New System.Drawing.Size(170, 218)
        Me.Label119.TabIndex = 306
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RescreenNeg_50to54
        '
        Me.RescreenNeg_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RescreenNeg_50to54.Location = New System.Drawing.Point(2554, 730)
        Me.RescreenNeg_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.RescreenNeg_50to54.Name = "RescreenNeg_50to54"
        Me.RescreenNeg_50to54.Size = New System.Drawing.Size(146, 38)
        Me.RescreenNeg_50to54.TabIndex = 157
        Me.RescreenNeg_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(1003, 2318)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label120, 3)
        Me.Label120.Size = New System.Drawing.Size(170, 218)
        Me.Label120.TabIndex = 307
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(1516, 1430)
        Me.Label127.Margin = New System.Windows.Forms.Padding(0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(170, 97)
        Me.Label127.TabIndex = 280
        Me.Label127.Text = "25-29 years"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(1345, 1430)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(170, 97)
        Me.Label126.TabIndex = 281
        Me.Label126.Text = "20-24 years"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(1687, 1430)
        Me.Label128.Margin = New System.Windows.Forms.Padding(0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(170, 97)
        Me.Label128.TabIndex = 285
        Me.Label128.Text = "30-34 years"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(1174, 1430)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(170, 97)
        Me.Label125.TabIndex = 282
        Me.Label125.Text = "15-19 years"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstScreenSusp_55to59
        '
        Me.FirstScreenSusp_55to59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenSusp_55to59.Location = New System.Drawing.Point(2725, 554)
        Me.FirstScreenSusp_55to59.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenSusp_55to59.Name = "FirstScreenSusp_55to59"
        Me.FirstScreenSusp_55to59.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenSusp_55to59.TabIndex = 154
        Me.FirstScreenSusp_55to59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenSusp_50to54
        '
        Me.FirstScreenSusp_50to54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenSusp_50to54.Location = New System.Drawing.Point(2554, 554)
        Me.FirstScreenSusp_50to54.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenSusp_50to54.Name = "FirstScreenSusp_50to54"
        Me.FirstScreenSusp_50to54.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenSusp_50to54.TabIndex = 153
        Me.FirstScreenSusp_50to54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenPos_65Plus
        '
        Me.FirstScreenPos_65Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenPos_65Plus.Location = New System.Drawing.Point(3067, 481)
        Me.FirstScreenPos_65Plus.Margin = New System.Windows.Forms.Padding(8)
        Me.FirstScreenPos_65Plus.Name = "FirstScreenPos_65Plus"
        Me.FirstScreenPos_65Plus.Size = New System.Drawing.Size(146, 38)
        Me.FirstScreenPos_65Plus.TabIndex = 152
        Me.FirstScreenPos_65Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstScreenPos_60to64
        '
        Me.FirstScreenPos_60to64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstScreenPos_60to64.Location = New System.Drawing.Point(2896, 481)
    End Sub

End Class
