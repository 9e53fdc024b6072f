Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'KP_PREV_Known_FSW_F40to44
        '
        Me.KP_PREV_Known_FSW_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F40to44.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F40to44.Location = New System.Drawing.Point(1830, 178)
        Me.KP_PREV_Known_FSW_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F40to44.Name = "KP_PREV_Known_FSW_F40to44"
        Me.KP_PREV_Known_FSW_F40to44.ReadOnly = True
        Me.KP_PREV_Known_FSW_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F40to44.TabIndex = 20706
        Me.KP_PREV_Known_FSW_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_PWID_M15to19
        '
        Me.KP_PREV_Known_PWID_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_PWID_M15to19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_PWID_M15to19.Location = New System.Drawing.Point(920, 340)
        Me.KP_PREV_Known_PWID_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_PWID_M15to19.Name = "KP_PREV_Known_PWID_M15to19"
        Me.KP_PREV_Known_PWID_M15to19.ReadOnly = True
        Me.KP_PREV_Known_PWID_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KP_PREV_Known_PWID_M15to19.TabIndex = 20717
        Me.KP_PREV_Known_PWID_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(2196, 83)
        Me.Label75.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(165, 86)
        Me.Label75.TabIndex = 138
        Me.Label75.Text = "50+ years"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(2013, 83)
        Me.Label76.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(165, 86)
        Me.Label76.TabIndex = 138
        Me.Label76.Text = "45-49 years"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(1830, 83)
        Me.Label77.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(165, 86)
        Me.Label77.TabIndex = 139
        Me.Label77.Text = "40-44 years"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KP_PREV_Known_MSM_M15to19
        '
        Me.KP_PREV_Known_MSM_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_MSM_M15to19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_MSM_M15to19.Location = New System.Drawing.Point(920, 259)
        Me.KP_PREV_Known_MSM_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_MSM_M15to19.Name = "KP_PREV_Known_MSM_M15to19"
        Me.KP_PREV_Known_MSM_M15to19.ReadOnly = True
        Me.KP_PREV_Known_MSM_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KP_PREV_Known_MSM_M15to19.TabIndex = 20709
        Me.KP_PREV_Known_MSM_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F15to19
        '
        Me.KP_PREV_DeclineTest_PWID_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F15to19.Location = New System.Drawing.Point(920, 1069)
        Me.KP_PREV_DeclineTest_PWID_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F15to19.Name = "KP_PREV_DeclineTest_PWID_F15to19"
        Me.KP_PREV_DeclineTest_PWID_F15to19.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KP_PREV_DeclineTest_PWID_F15to19.TabIndex = 20789
        Me.KP_PREV_DeclineTest_PWID_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F15to19
        '
        Me.PP_PREV_Known_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F15to19.Location = New System.Drawing.Point(920, 1474)
        Me.PP_PREV_Known_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F15to19.Name = "PP_PREV_Known_F15to19"
        Me.PP_PREV_Known_F15to19.ReadOnly = True
        Me.PP_PREV_Known_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_Known_F15to19.TabIndex = 20797
        Me.PP_PREV_Known_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F15to19
        '
        Me.PP_PREV_TestNotRequired_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_F15to19.Location = New System.Drawing.Point(920, 1960)
        Me.PP_PREV_TestNotRequired_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_F15to19.Name = "PP_PREV_TestNotRequired_F15to19"
        Me.PP_PREV_TestNotRequired_F15to19.ReadOnly = True
        Me.PP_PREV_TestNotRequired_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_TestNotRequired_F15to19.TabIndex = 20821
        Me.PP_PREV_TestNotRequired_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F15to19
        '
        Me.PP_PREV_SexWorkers_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_F15to19.Location = New System.Drawing.Point(920, 2203)
        Me.PP_PREV_SexWorkers_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_F15to19.Name = "PP_PREV_SexWorkers_F15to19"
        Me.PP_PREV_SexWorkers_F15to19.ReadOnly = True
        Me.PP_PREV_SexWorkers_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_SexWorkers_F15to19.TabIndex = 20829
        Me.PP_PREV_SexWorkers_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F15to19
        '
        Me.PP_PREV_FishComm_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_F15to19.Location = New System.Drawing.Point(920, 2527)
        Me.PP_PREV_FishComm_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_F15to19.Name = "PP_PREV_FishComm_F15to19"
        Me.PP_PREV_FishComm_F15to19.ReadOnly = True
        Me.PP_PREV_FishComm_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_FishComm_F15to19.TabIndex = 20845
        Me.PP_PREV_FishComm_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_F15to19
        '
        Me.PP_PREV_Military_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_F15to19.Location = New System.Drawing.Point(920, 2689)
        Me.PP_PREV_Military_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_F15to19.Name = "PP_PREV_Military_F15to19"
        Me.PP_PREV_Military_F15to19.ReadOnly = True
        Me.PP_PREV_Military_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_Military_F15to19.TabIndex = 20853
        Me.PP_PREV_Military_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_F15to19
        '
        Me.PP_PREV_NonInjectDrugUsers_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_F15to19.Location = New System.Drawing.Point(920, 3013)
        Me.PP_PREV_NonInjectDrugUsers_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_F15to19.Name = "PP_PREV_NonInjectDrugUsers_F15to19"
        Me.PP_PREV_NonInjectDrugUsers_F15to19.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_NonInjectDrugUsers_F15to19.TabIndex = 20869
        Me.PP_PREV_NonInjectDrugUsers_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_F15to19
        '
        Me.PP_PREV_OtherPP_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_F15to19.Location = New System.Drawing.Point(920, 3175)
        Me.PP_PREV_OtherPP_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_F15to19.Name = "PP_PREV_OtherPP_F15to19"
        Me.PP_PREV_OtherPP_F15to19.ReadOnly = True
        Me.PP_PREV_OtherPP_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_OtherPP_F15to19.TabIndex = 20877
        Me.PP_PREV_OtherPP_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_FSW_F15to19
        '
        Me.KVP_TestPositive_FSW_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_FSW_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_FSW_F15to19.Location = New System.Drawing.Point(920, 3499)
        Me.KVP_TestPositive_FSW_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_FSW_F15to19.Name = "KVP_TestPositive_FSW_F15to19"
        Me.KVP_TestPositive_FSW_F15to19.ReadOnly = True
        Me.KVP_TestPositive_FSW_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_FSW_F15to19.TabIndex = 20885
        Me.KVP_TestPositive_FSW_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_MSM_M15to19
        '
        Me.KVP_TestPositive_MSM_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_MSM_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_MSM_M15to19.Location = New System.Drawing.Point(920, 3580)
        Me.KVP_TestPositive_MSM_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_MSM_M15to19.Name = "KVP_TestPositive_MSM_M15to19"
        Me.KVP_TestPositive_MSM_M15to19.ReadOnly = True
        Me.KVP_TestPositive_MSM_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_MSM_M15to19.TabIndex = 20893
        Me.KVP_TestPositive_MSM_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PWID_F15to19
        '
        Me.KVP_TestPositive_PWID_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PWID_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PWID_F15to19.Location = New System.Drawing.Point(920, 3742)
        Me.KVP_TestPositive_PWID_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PWID_F15to19.Name = "KVP_TestPositive_PWID_F15to19"
        Me.KVP_TestPositive_PWID_F15to19.ReadOnly = True
        Me.KVP_TestPositive_PWID_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_PWID_F15to19.TabIndex = 20909
        Me.KVP_TestPositive_PWID_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_F15to19
        '
        Me.KVP_TestPositive_PP_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_F15to19.Location = New System.Drawing.Point(920, 3904)
        Me.KVP_TestPositive_PP_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_F15to19.Name = "KVP_TestPositive_PP_F15to19"
        Me.KVP_TestPositive_PP_F15to19.ReadOnly = True
        Me.KVP_TestPositive_PP_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_PP_F15to19.TabIndex = 20917
        Me.KVP_TestPositive_PP_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_InitiatedART_FSW_F15to19
        '
        Me.KVP_InitiatedART_FSW_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KVP_InitiatedART_FSW_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_InitiatedART_FSW_F15to19.Location = New System.Drawing.Point(920, 4147)
        Me.KVP_InitiatedART_FSW_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_InitiatedART_FSW_F15to19.Name = "KVP_InitiatedART_FSW_F15to19"
        Me.KVP_InitiatedART_FSW_F15to19.ReadOnly = True
        Me.KVP_InitiatedART_FSW_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_InitiatedART_FSW_F15to19.TabIndex = 20925
        Me.KVP_InitiatedART_FSW_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel_KVP.SetColumnSpan(Me.Label195, 11)
        Me.Label195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(2, 2)
        Me.Label195.Margin = New System.Windows.Forms.Padding(0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(2596, 79)
        Me.Label195.TabIndex = 2
        Me.Label195.Text = "KP_PREV: Number of key populations reached with individual and/or small group-lev" &
    "el HIV prevention interventions designed for the target population"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(920, 83)
        Me.Label198.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(160, 86)
        Me.Label198.TabIndex = 109
        Me.Label198.Text = "15-19 years"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(1098, 83)
        Me.Label86.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(165, 86)
        Me.Label86.TabIndex = 134
        Me.Label86.Text = "20-24 years"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(1281, 83)
        Me.Label87.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(165, 86)
        Me.Label87.TabIndex = 135
        Me.Label87.Text = "25-29 years"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(1464, 83)
        Me.Label88.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(165, 86)
        Me.Label88.TabIndex = 138
        Me.Label88.Text = "30-34 years"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(1647, 83)
        Me.Label89.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(165, 86)
        Me.Label89.TabIndex = 137
        Me.Label89.Text = "35-39 years"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KP_PREV_Known_FSW_F15to19
        '
        Me.KP_PREV_Known_FSW_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F15to19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F15to19.Location = New System.Drawing.Point(920, 178)
        Me.KP_PREV_Known_FSW_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F15to19.Name = "KP_PREV_Known_FSW_F15to19"
        Me.KP_PREV_Known_FSW_F15to19.ReadOnly = True
        Me.KP_PREV_Known_FSW_F15to19.Size = New System.Drawing.Size(160, 46)
        Me.KP_PREV_Known_FSW_F15to19.TabIndex = 20701
        Me.KP_PREV_Known_FSW_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_FSW_F20to24
        '
        Me.KP_PREV_Known_FSW_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F20to24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F20to24.Location = New System.Drawing.Point(1098, 178)
        Me.KP_PREV_Known_FSW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F20to24.Name = "KP_PREV_Known_FSW_F20to24"
        Me.KP_PREV_Known_FSW_F20to24.ReadOnly = True
        Me.KP_PREV_Known_FSW_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F20to24.TabIndex = 20702
        Me.KP_PREV_Known_FSW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_FSW_F25to29
        '
        Me.KP_PREV_Known_FSW_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F25to29.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F25to29.Location = New System.Drawing.Point(1281, 178)
        Me.KP_PREV_Known_FSW_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F25to29.Name = "KP_PREV_Known_FSW_F25to29"
        Me.KP_PREV_Known_FSW_F25to29.ReadOnly = True
        Me.KP_PREV_Known_FSW_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F25to29.TabIndex = 20703
        Me.KP_PREV_Known_FSW_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_FSW_F30to34
        '
        Me.KP_PREV_Known_FSW_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F30to34.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F30to34.Location = New System.Drawing.Point(1464, 178)
        Me.KP_PREV_Known_FSW_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F30to34.Name = "KP_PREV_Known_FSW_F30to34"
        Me.KP_PREV_Known_FSW_F30to34.ReadOnly = True
        Me.KP_PREV_Known_FSW_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F30to34.TabIndex = 20704
        Me.KP_PREV_Known_FSW_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_FSW_F35to39
        '
        Me.KP_PREV_Known_FSW_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F35to39.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F35to39.Location = New System.Drawing.Point(1647, 178)
        Me.KP_PREV_Known_FSW_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F35to39.Name = "KP_PREV_Known_FSW_F35to39"
        Me.KP_PREV_Known_FSW_F35to39.ReadOnly = True
        Me.KP_PREV_Known_FSW_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F35to39.TabIndex = 20705
        Me.KP_PREV_Known_FSW_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_Known_FSW_F50Plus
        '
        Me.KP_PREV_Known_FSW_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_Known_FSW_F50Plus.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KP_PREV_Known_FSW_F50Plus.Location = New System.Drawing.Point(2196, 178)
        Me.KP_PREV_Known_FSW_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_Known_FSW_F50Plus.Name = "KP_PREV_Known_FSW_F50Plus"
        Me.KP_PREV_Known_FSW_F50Plus.ReadOnly = True
        Me.KP_PREV_Known_FSW_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_Known_FSW_F50Plus.TabIndex = 20708
        Me.KP_PREV_Known_FSW_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F20to24
        '
        Me.PP_PREV_DeclineTest_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F20to24.Location = New System.Drawing.Point(1098, 1798)
        Me.PP_PREV_DeclineTest_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F20to24.Name = "PP_PREV_DeclineTest_F20to24"
        Me.PP_PREV_DeclineTest_F20to24.ReadOnly = True
        Me.PP_PREV_DeclineTest_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F20to24.TabIndex = 20814
        Me.PP_PREV_DeclineTest_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F25to29
        '
        Me.PP_PREV_DeclineTest_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F25to29.Location = New System.Drawing.Point(1281, 1798)
        Me.PP_PREV_DeclineTest_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F25to29.Name = "PP_PREV_DeclineTest_F25to29"
        Me.PP_PREV_DeclineTest_F25to29.ReadOnly = True
        Me.PP_PREV_DeclineTest_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F25to29.TabIndex = 20815
        Me.PP_PREV_DeclineTest_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F30to34
        '
        Me.PP_PREV_DeclineTest_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F30to34.Location = New System.Drawing.Point(1464, 1798)
        Me.PP_PREV_DeclineTest_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F30to34.Name = "PP_PREV_DeclineTest_F30to34"
        Me.PP_PREV_DeclineTest_F30to34.ReadOnly = True
        Me.PP_PREV_DeclineTest_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F30to34.TabIndex = 20816
        Me.PP_PREV_DeclineTest_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F35to39
        '
        Me.PP_PREV_DeclineTest_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F35to39.Location = New System.Drawing.Point(1647, 1798)
        Me.PP_PREV_DeclineTest_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F35to39.Name = "PP_PREV_DeclineTest_F35to39"
        Me.PP_PREV_DeclineTest_F35to39.ReadOnly = True
        Me.PP_PREV_DeclineTest_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F35to39.TabIndex = 20817
        Me.PP_PREV_DeclineTest_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F40to44
        '
        Me.PP_PREV_DeclineTest_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F40to44.Location = New System.Drawing.Point(1830, 1798)
        Me.PP_PREV_DeclineTest_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F40to44.Name = "PP_PREV_DeclineTest_F40to44"
        Me.PP_PREV_DeclineTest_F40to44.ReadOnly = True
        Me.PP_PREV_DeclineTest_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F40to44.TabIndex = 20818
        Me.PP_PREV_DeclineTest_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F45to49
        '
        Me.PP_PREV_DeclineTest_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F45to49.Location = New System.Drawing.Point(2013, 1798)
        Me.PP_PREV_DeclineTest_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F45to49.Name = "PP_PREV_DeclineTest_F45to49"
        Me.PP_PREV_DeclineTest_F45to49.ReadOnly = True
        Me.PP_PREV_DeclineTest_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F45to49.TabIndex = 20819
        Me.PP_PREV_DeclineTest_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F50Plus
        '
        Me.PP_PREV_DeclineTest_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_F50Plus.Location = New System.Drawing.Point(2196, 1798)
        Me.PP_PREV_DeclineTest_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_F50Plus.Name = "PP_PREV_DeclineTest_F50Plus"
        Me.PP_PREV_DeclineTest_F50Plus.ReadOnly = True
        Me.PP_PREV_DeclineTest_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_F50Plus.TabIndex = 20820
        Me.PP_PREV_DeclineTest_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F20to24
        '
        Me.PP_PREV_KnewTest_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F20to24.Location = New System.Drawing.Point(1098, 1636)
        Me.PP_PREV_KnewTest_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F20to24.Name = "PP_PREV_KnewTest_F20to24"
        Me.PP_PREV_KnewTest_F20to24.ReadOnly = True
        Me.PP_PREV_KnewTest_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F20to24.TabIndex = 20806
        Me.PP_PREV_KnewTest_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F25to29
        '
        Me.PP_PREV_KnewTest_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F25to29.Location = New System.Drawing.Point(1281, 1636)
        Me.PP_PREV_KnewTest_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F25to29.Name = "PP_PREV_KnewTest_F25to29"
        Me.PP_PREV_KnewTest_F25to29.ReadOnly = True
        Me.PP_PREV_KnewTest_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F25to29.TabIndex = 20807
        Me.PP_PREV_KnewTest_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F30to34
        '
        Me.PP_PREV_KnewTest_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F30to34.Location = New System.Drawing.Point(1464, 1636)
        Me.PP_PREV_KnewTest_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F30to34.Name = "PP_PREV_KnewTest_F30to34"
        Me.PP_PREV_KnewTest_F30to34.ReadOnly = True
        Me.PP_PREV_KnewTest_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F30to34.TabIndex = 20808
        Me.PP_PREV_KnewTest_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F35to39
        '
        Me.PP_PREV_KnewTest_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F35to39.Location = New System.Drawing.Point(1647, 1636)
        Me.PP_PREV_KnewTest_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F35to39.Name = "PP_PREV_KnewTest_F35to39"
        Me.PP_PREV_KnewTest_F35to39.ReadOnly = True
        Me.PP_PREV_KnewTest_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F35to39.TabIndex = 20809
        Me.PP_PREV_KnewTest_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F40to44
        '
        Me.PP_PREV_KnewTest_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F40to44.Location = New System.Drawing.Point(1830, 1636)
        Me.PP_PREV_KnewTest_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F40to44.Name = "PP_PREV_KnewTest_F40to44"
        Me.PP_PREV_KnewTest_F40to44.ReadOnly = True
        Me.PP_PREV_KnewTest_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F40to44.TabIndex = 20810
        Me.PP_PREV_KnewTest_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F45to49
        '
        Me.PP_PREV_KnewTest_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F45to49.Location = New System.Drawing.Point(2013, 1636)
        Me.PP_PREV_KnewTest_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F45to49.Name = "PP_PREV_KnewTest_F45to49"
        Me.PP_PREV_KnewTest_F45to49.ReadOnly = True
        Me.PP_PREV_KnewTest_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F45to49.TabIndex = 20811
        Me.PP_PREV_KnewTest_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F50Plus
        '
        Me.PP_PREV_KnewTest_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_F50Plus.Location = New System.Drawing.Point(2196, 1636)
        Me.PP_PREV_KnewTest_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_F50Plus.Name = "PP_PREV_KnewTest_F50Plus"
        Me.PP_PREV_KnewTest_F50Plus.ReadOnly = True
        Me.PP_PREV_KnewTest_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_F50Plus.TabIndex = 20812
        Me.PP_PREV_KnewTest_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F20to24
        '
        Me.PP_PREV_Known_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F20to24.Location = New System.Drawing.Point(1098, 1474)
        Me.PP_PREV_Known_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F20to24.Name = "PP_PREV_Known_F20to24"
        Me.PP_PREV_Known_F20to24.ReadOnly = True
        Me.PP_PREV_Known_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F20to24.TabIndex = 20798
        Me.PP_PREV_Known_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F25to29
        '
        Me.PP_PREV_Known_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F25to29.Location = New System.Drawing.Point(1281, 1474)
        Me.PP_PREV_Known_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F25to29.Name = "PP_PREV_Known_F25to29"
        Me.PP_PREV_Known_F25to29.ReadOnly = True
        Me.PP_PREV_Known_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F25to29.TabIndex = 20799
        Me.PP_PREV_Known_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F30to34
        '
        Me.PP_PREV_Known_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F30to34.Location = New System.Drawing.Point(1464, 1474)
        Me.PP_PREV_Known_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F30to34.Name = "PP_PREV_Known_F30to34"
        Me.PP_PREV_Known_F30to34.ReadOnly = True
        Me.PP_PREV_Known_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F30to34.TabIndex = 20800
        Me.PP_PREV_Known_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F35to39
        '
        Me.PP_PREV_Known_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F35to39.Location = New System.Drawing.Point(1647, 1474)
        Me.PP_PREV_Known_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F35to39.Name = "PP_PREV_Known_F35to39"
        Me.PP_PREV_Known_F35to39.ReadOnly = True
        Me.PP_PREV_Known_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F35to39.TabIndex = 20801
        Me.PP_PREV_Known_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F40to44
        '
        Me.PP_PREV_Known_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F40to44.Location = New System.Drawing.Point(1830, 1474)
        Me.PP_PREV_Known_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F40to44.Name = "PP_PREV_Known_F40to44"
        Me.PP_PREV_Known_F40to44.ReadOnly = True
        Me.PP_PREV_Known_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F40to44.TabIndex = 20802
        Me.PP_PREV_Known_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F45to49
        '
        Me.PP_PREV_Known_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F45to49.Location = New System.Drawing.Point(2013, 1474)
        Me.PP_PREV_Known_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F45to49.Name = "PP_PREV_Known_F45to49"
        Me.PP_PREV_Known_F45to49.ReadOnly = True
        Me.PP_PREV_Known_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F45to49.TabIndex = 20803
        Me.PP_PREV_Known_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_F50Plus
        '
        Me.PP_PREV_Known_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_F50Plus.Location = New System.Drawing.Point(2196, 1474)
        Me.PP_PREV_Known_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_F50Plus.Name = "PP_PREV_Known_F50Plus"
        Me.PP_PREV_Known_F50Plus.ReadOnly = True
        Me.PP_PREV_Known_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_F50Plus.TabIndex = 20804
        Me.PP_PREV_Known_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F20to24
        '
        Me.KP_PREV_DeclineTest_PWID_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F20to24.Location = New System.Drawing.Point(1098, 1069)
        Me.KP_PREV_DeclineTest_PWID_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F20to24.Name = "KP_PREV_DeclineTest_PWID_F20to24"
        Me.KP_PREV_DeclineTest_PWID_F20to24.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F20to24.TabIndex = 20790
        Me.KP_PREV_DeclineTest_PWID_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F25to29
        '
        Me.KP_PREV_DeclineTest_PWID_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F25to29.Location = New System.Drawing.Point(1281, 1069)
        Me.KP_PREV_DeclineTest_PWID_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F25to29.Name = "KP_PREV_DeclineTest_PWID_F25to29"
        Me.KP_PREV_DeclineTest_PWID_F25to29.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F25to29.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F25to29.TabIndex = 20791
        Me.KP_PREV_DeclineTest_PWID_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F30to34
        '
        Me.KP_PREV_DeclineTest_PWID_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F30to34.Location = New System.Drawing.Point(1464, 1069)
        Me.KP_PREV_DeclineTest_PWID_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F30to34.Name = "KP_PREV_DeclineTest_PWID_F30to34"
        Me.KP_PREV_DeclineTest_PWID_F30to34.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F30to34.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F30to34.TabIndex = 20792
        Me.KP_PREV_DeclineTest_PWID_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F35to39
        '
        Me.KP_PREV_DeclineTest_PWID_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F35to39.Location = New System.Drawing.Point(1647, 1069)
        Me.KP_PREV_DeclineTest_PWID_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F35to39.Name = "KP_PREV_DeclineTest_PWID_F35to39"
        Me.KP_PREV_DeclineTest_PWID_F35to39.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F35to39.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F35to39.TabIndex = 20793
        Me.KP_PREV_DeclineTest_PWID_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F40to44
        '
        Me.KP_PREV_DeclineTest_PWID_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F40to44.Location = New System.Drawing.Point(1830, 1069)
        Me.KP_PREV_DeclineTest_PWID_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F40to44.Name = "KP_PREV_DeclineTest_PWID_F40to44"
        Me.KP_PREV_DeclineTest_PWID_F40to44.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F40to44.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F40to44.TabIndex = 20794
        Me.KP_PREV_DeclineTest_PWID_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F45to49
        '
        Me.KP_PREV_DeclineTest_PWID_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F45to49.Location = New System.Drawing.Point(2013, 1069)
        Me.KP_PREV_DeclineTest_PWID_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F45to49.Name = "KP_PREV_DeclineTest_PWID_F45to49"
        Me.KP_PREV_DeclineTest_PWID_F45to49.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F45to49.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F45to49.TabIndex = 20795
        Me.KP_PREV_DeclineTest_PWID_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_F50Plus
        '
        Me.KP_PREV_DeclineTest_PWID_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_F50Plus.Location = New System.Drawing.Point(2196, 1069)
        Me.KP_PREV_DeclineTest_PWID_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_F50Plus.Name = "KP_PREV_DeclineTest_PWID_F50Plus"
        Me.KP_PREV_DeclineTest_PWID_F50Plus.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_F50Plus.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_F50Plus.TabIndex = 20796
        Me.KP_PREV_DeclineTest_PWID_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M20to24
        '
        Me.KP_PREV_DeclineTest_PWID_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M20to24.Location = New System.Drawing.Point(1098, 988)
        Me.KP_PREV_DeclineTest_PWID_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M20to24.Name = "KP_PREV_DeclineTest_PWID_M20to24"
        Me.KP_PREV_DeclineTest_PWID_M20to24.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M20to24.TabIndex = 20782
        Me.KP_PREV_DeclineTest_PWID_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M25to29
        '
        Me.KP_PREV_DeclineTest_PWID_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M25to29.Location = New System.Drawing.Point(1281, 988)
        Me.KP_PREV_DeclineTest_PWID_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M25to29.Name = "KP_PREV_DeclineTest_PWID_M25to29"
        Me.KP_PREV_DeclineTest_PWID_M25to29.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M25to29.TabIndex = 20783
        Me.KP_PREV_DeclineTest_PWID_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M30to34
        '
        Me.KP_PREV_DeclineTest_PWID_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M30to34.Location = New System.Drawing.Point(1464, 988)
        Me.KP_PREV_DeclineTest_PWID_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M30to34.Name = "KP_PREV_DeclineTest_PWID_M30to34"
        Me.KP_PREV_DeclineTest_PWID_M30to34.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M30to34.TabIndex = 20784
        Me.KP_PREV_DeclineTest_PWID_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M35to39
        '
        Me.KP_PREV_DeclineTest_PWID_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M35to39.Location = New System.Drawing.Point(1647, 988)
        Me.KP_PREV_DeclineTest_PWID_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M35to39.Name = "KP_PREV_DeclineTest_PWID_M35to39"
        Me.KP_PREV_DeclineTest_PWID_M35to39.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M35to39.TabIndex = 20785
        Me.KP_PREV_DeclineTest_PWID_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M40to44
        '
        Me.KP_PREV_DeclineTest_PWID_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KP_PREV_DeclineTest_PWID_M40to44.Location = New System.Drawing.Point(1830, 988)
        Me.KP_PREV_DeclineTest_PWID_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_DeclineTest_PWID_M40to44.Name = "KP_PREV_DeclineTest_PWID_M40to44"
        Me.KP_PREV_DeclineTest_PWID_M40to44.ReadOnly = True
        Me.KP_PREV_DeclineTest_PWID_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.KP_PREV_DeclineTest_PWID_M40to44.TabIndex = 20786
        Me.KP_PREV_DeclineTest_PWID_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M45to49
        '
        Me.KP_PREV_DeclineTest_PWID_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_DeclineTest_PWID_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
    End Sub
End Class
