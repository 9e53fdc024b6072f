Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.ANC4g_G20.TabIndex = 1044
        Me.ANC4g_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4g_U20
        '
        Me.ANC4g_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4g_U20.Location = New System.Drawing.Point(930, 721)
        Me.ANC4g_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4g_U20.Name = "ANC4g_U20"
        Me.ANC4g_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4g_U20.TabIndex = 1043
        Me.ANC4g_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4f_Total
        '
        Me.ANC4f_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4f_Total.Location = New System.Drawing.Point(1160, 682)
        Me.ANC4f_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4f_Total.Name = "ANC4f_Total"
        Me.ANC4f_Total.ReadOnly = True
        Me.ANC4f_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4f_Total.TabIndex = 1042
        Me.ANC4f_Total.TabStop = False
        Me.ANC4f_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4f_G20
        '
        Me.ANC4f_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4f_G20.Location = New System.Drawing.Point(1045, 682)
        Me.ANC4f_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4f_G20.Name = "ANC4f_G20"
        Me.ANC4f_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4f_G20.TabIndex = 1041
        Me.ANC4f_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4f_U20
        '
        Me.ANC4f_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4f_U20.Location = New System.Drawing.Point(930, 682)
        Me.ANC4f_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4f_U20.Name = "ANC4f_U20"
        Me.ANC4f_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4f_U20.TabIndex = 1040
        Me.ANC4f_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4e_Total
        '
        Me.ANC4e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4e_Total.Location = New System.Drawing.Point(1160, 643)
        Me.ANC4e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4e_Total.Name = "ANC4e_Total"
        Me.ANC4e_Total.ReadOnly = True
        Me.ANC4e_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4e_Total.TabIndex = 1039
        Me.ANC4e_Total.TabStop = False
        Me.ANC4e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4e_G20
        '
        Me.ANC4e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4e_G20.Location = New System.Drawing.Point(1045, 643)
        Me.ANC4e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4e_G20.Name = "ANC4e_G20"
        Me.ANC4e_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4e_G20.TabIndex = 1038
        Me.ANC4e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4e_U20
        '
        Me.ANC4e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4e_U20.Location = New System.Drawing.Point(930, 643)
        Me.ANC4e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4e_U20.Name = "ANC4e_U20"
        Me.ANC4e_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4e_U20.TabIndex = 1037
        Me.ANC4e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4d_Total
        '
        Me.ANC4d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4d_Total.Location = New System.Drawing.Point(1160, 604)
        Me.ANC4d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4d_Total.Name = "ANC4d_Total"
        Me.ANC4d_Total.ReadOnly = True
        Me.ANC4d_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4d_Total.TabIndex = 1036
        Me.ANC4d_Total.TabStop = False
        Me.ANC4d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4d_G20
        '
        Me.ANC4d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4d_G20.Location = New System.Drawing.Point(1045, 604)
        Me.ANC4d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4d_G20.Name = "ANC4d_G20"
        Me.ANC4d_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4d_G20.TabIndex = 1035
        Me.ANC4d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4d_U20
        '
        Me.ANC4d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4d_U20.Location = New System.Drawing.Point(930, 604)
        Me.ANC4d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4d_U20.Name = "ANC4d_U20"
        Me.ANC4d_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4d_U20.TabIndex = 1034
        Me.ANC4d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4c_Total
        '
        Me.ANC4c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4c_Total.Location = New System.Drawing.Point(1160, 565)
        Me.ANC4c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4c_Total.Name = "ANC4c_Total"
        Me.ANC4c_Total.ReadOnly = True
        Me.ANC4c_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4c_Total.TabIndex = 1033
        Me.ANC4c_Total.TabStop = False
        Me.ANC4c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4c_G20
        '
        Me.ANC4c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4c_G20.Location = New System.Drawing.Point(1045, 565)
        Me.ANC4c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4c_G20.Name = "ANC4c_G20"
        Me.ANC4c_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4c_G20.TabIndex = 1032
        Me.ANC4c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4b_Total
        '
        Me.ANC4b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4b_Total.Location = New System.Drawing.Point(1160, 526)
        Me.ANC4b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4b_Total.Name = "ANC4b_Total"
        Me.ANC4b_Total.ReadOnly = True
        Me.ANC4b_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4b_Total.TabIndex = 1031
        Me.ANC4b_Total.TabStop = False
        Me.ANC4b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4b_U20
        '
        Me.ANC4b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4b_U20.Location = New System.Drawing.Point(930, 526)
        Me.ANC4b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4b_U20.Name = "ANC4b_U20"
        Me.ANC4b_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4b_U20.TabIndex = 1030
        Me.ANC4b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4a_Total
        '
        Me.ANC4a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4a_Total.Location = New System.Drawing.Point(1160, 487)
        Me.ANC4a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4a_Total.Name = "ANC4a_Total"
        Me.ANC4a_Total.ReadOnly = True
        Me.ANC4a_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4a_Total.TabIndex = 1029
        Me.ANC4a_Total.TabStop = False
        Me.ANC4a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4a_G20
        '
        Me.ANC4a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4a_G20.Location = New System.Drawing.Point(1045, 487)
        Me.ANC4a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4a_G20.Name = "ANC4a_G20"
        Me.ANC4a_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4a_G20.TabIndex = 1028
        Me.ANC4a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC3_Total
        '
        Me.ANC3_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC3_Total.Location = New System.Drawing.Point(1160, 409)
        Me.ANC3_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC3_Total.Name = "ANC3_Total"
        Me.ANC3_Total.ReadOnly = True
        Me.ANC3_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC3_Total.TabIndex = 1027
        Me.ANC3_Total.TabStop = False
        Me.ANC3_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC3_G20
        '
        Me.ANC3_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC3_G20.Location = New System.Drawing.Point(1045, 409)
        Me.ANC3_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC3_G20.Name = "ANC3_G20"
        Me.ANC3_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC3_G20.TabIndex = 1026
        Me.ANC3_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC3_U20
        '
        Me.ANC3_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC3_U20.Location = New System.Drawing.Point(930, 409)
        Me.ANC3_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC3_U20.Name = "ANC3_U20"
        Me.ANC3_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC3_U20.TabIndex = 1025
        Me.ANC3_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2e_Total
        '
        Me.ANC2e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2e_Total.Location = New System.Drawing.Point(1160, 370)
        Me.ANC2e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2e_Total.Name = "ANC2e_Total"
        Me.ANC2e_Total.ReadOnly = True
        Me.ANC2e_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2e_Total.TabIndex = 1024
        Me.ANC2e_Total.TabStop = False
        Me.ANC2e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2e_G20
        '
        Me.ANC2e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2e_G20.Location = New System.Drawing.Point(1045, 370)
        Me.ANC2e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2e_G20.Name = "ANC2e_G20"
        Me.ANC2e_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2e_G20.TabIndex = 1023
        Me.ANC2e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2e_U20
        '
        Me.ANC2e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2e_U20.Location = New System.Drawing.Point(930, 370)
        Me.ANC2e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2e_U20.Name = "ANC2e_U20"
        Me.ANC2e_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2e_U20.TabIndex = 1022
        Me.ANC2e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total2_Total
        '
        Me.ANC2Total2_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total2_Total.Location = New System.Drawing.Point(1160, 331)
        Me.ANC2Total2_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total2_Total.Name = "ANC2Total2_Total"
        Me.ANC2Total2_Total.ReadOnly = True
        Me.ANC2Total2_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total2_Total.TabIndex = 1021
        Me.ANC2Total2_Total.TabStop = False
        Me.ANC2Total2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total2_G20
        '
        Me.ANC2Total2_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total2_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ANC2Total2_G20.Location = New System.Drawing.Point(1045, 331)
        Me.ANC2Total2_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total2_G20.Name = "ANC2Total2_G20"
        Me.ANC2Total2_G20.ReadOnly = True
        Me.ANC2Total2_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total2_G20.TabIndex = 1020
        Me.ANC2Total2_G20.TabStop = False
        Me.ANC2Total2_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total2_U20
        '
        Me.ANC2Total2_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total2_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ANC2Total2_U20.Location = New System.Drawing.Point(930, 331)
        Me.ANC2Total2_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total2_U20.Name = "ANC2Total2_U20"
        Me.ANC2Total2_U20.ReadOnly = True
        Me.ANC2Total2_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total2_U20.TabIndex = 1019
        Me.ANC2Total2_U20.TabStop = False
        Me.ANC2Total2_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2d_Total
        '
        Me.ANC2d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2d_Total.Location = New System.Drawing.Point(1160, 292)
        Me.ANC2d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2d_Total.Name = "ANC2d_Total"
        Me.ANC2d_Total.ReadOnly = True
        Me.ANC2d_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2d_Total.TabIndex = 1018
        Me.ANC2d_Total.TabStop = False
        Me.ANC2d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2d_G20
        '
        Me.ANC2d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2d_G20.Location = New System.Drawing.Point(1045, 292)
        Me.ANC2d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2d_G20.Name = "ANC2d_G20"
        Me.ANC2d_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2d_G20.TabIndex = 1017
        Me.ANC2d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2d_U20
        '
        Me.ANC2d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2d_U20.Location = New System.Drawing.Point(930, 292)
        Me.ANC2d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2d_U20.Name = "ANC2d_U20"
        Me.ANC2d_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2d_U20.TabIndex = 1016
        Me.ANC2d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2c_Total
        '
        Me.ANC2c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2c_Total.Location = New System.Drawing.Point(1160, 253)
        Me.ANC2c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2c_Total.Name = "ANC2c_Total"
        Me.ANC2c_Total.ReadOnly = True
        Me.ANC2c_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2c_Total.TabIndex = 1015
        Me.ANC2c_Total.TabStop = False
        Me.ANC2c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2c_G20
        '
        Me.ANC2c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2c_G20.Location = New System.Drawing.Point(1045, 253)
        Me.ANC2c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2c_G20.Name = "ANC2c_G20"
        Me.ANC2c_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2c_G20.TabIndex = 1014
        Me.ANC2c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2c_U20
        '
        Me.ANC2c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2c_U20.Location = New System.Drawing.Point(930, 253)
        Me.ANC2c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2c_U20.Name = "ANC2c_U20"
        Me.ANC2c_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2c_U20.TabIndex = 1013
        Me.ANC2c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total1_Total
        '
        Me.ANC2Total1_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total1_Total.Location = New System.Drawing.Point(1160, 214)
        Me.ANC2Total1_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total1_Total.Name = "ANC2Total1_Total"
        Me.ANC2Total1_Total.ReadOnly = True
        Me.ANC2Total1_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total1_Total.TabIndex = 1012
        Me.ANC2Total1_Total.TabStop = False
        Me.ANC2Total1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total1_G20
        '
        Me.ANC2Total1_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total1_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ANC2Total1_G20.Location = New System.Drawing.Point(1045, 214)
        Me.ANC2Total1_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total1_G20.Name = "ANC2Total1_G20"
        Me.ANC2Total1_G20.ReadOnly = True
        Me.ANC2Total1_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total1_G20.TabIndex = 1011
        Me.ANC2Total1_G20.TabStop = False
        Me.ANC2Total1_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2Total1_U20
        '
        Me.ANC2Total1_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2Total1_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ANC2Total1_U20.Location = New System.Drawing.Point(930, 214)
        Me.ANC2Total1_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2Total1_U20.Name = "ANC2Total1_U20"
        Me.ANC2Total1_U20.ReadOnly = True
        Me.ANC2Total1_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2Total1_U20.TabIndex = 1010
        Me.ANC2Total1_U20.TabStop = False
        Me.ANC2Total1_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2b_Total
        '
        Me.ANC2b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2b_Total.Location = New System.Drawing.Point(1160, 175)
        Me.ANC2b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2b_Total.Name = "ANC2b_Total"
        Me.ANC2b_Total.ReadOnly = True
        Me.ANC2b_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2b_Total.TabIndex = 1009
        Me.ANC2b_Total.TabStop = False
        Me.ANC2b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2b_G20
        '
        Me.ANC2b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2b_G20.Location = New System.Drawing.Point(1045, 175)
        Me.ANC2b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2b_G20.Name = "ANC2b_G20"
        Me.ANC2b_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2b_G20.TabIndex = 1008
        Me.ANC2b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2b_U20
        '
        Me.ANC2b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2b_U20.Location = New System.Drawing.Point(930, 175)
        Me.ANC2b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2b_U20.Name = "ANC2b_U20"
        Me.ANC2b_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2b_U20.TabIndex = 1007
        Me.ANC2b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2a_Total
        '
        Me.ANC2a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2a_Total.Location = New System.Drawing.Point(1160, 136)
        Me.ANC2a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2a_Total.Name = "ANC2a_Total"
        Me.ANC2a_Total.ReadOnly = True
        Me.ANC2a_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC2a_Total.TabIndex = 1006
        Me.ANC2a_Total.TabStop = False
        Me.ANC2a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2a_G20
        '
        Me.ANC2a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2a_G20.Location = New System.Drawing.Point(1045, 136)
        Me.ANC2a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2a_G20.Name = "ANC2a_G20"
        Me.ANC2a_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2a_G20.TabIndex = 1005
        Me.ANC2a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC2a_U20
        '
        Me.ANC2a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC2a_U20.Location = New System.Drawing.Point(930, 136)
        Me.ANC2a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC2a_U20.Name = "ANC2a_U20"
        Me.ANC2a_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC2a_U20.TabIndex = 1004
        Me.ANC2a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC1_Total
        '
        Me.ANC1_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC1_Total.Location = New System.Drawing.Point(1160, 58)
        Me.ANC1_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC1_Total.Name = "ANC1_Total"
        Me.ANC1_Total.ReadOnly = True
        Me.ANC1_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC1_Total.TabIndex = 1003
        Me.ANC1_Total.TabStop = False
        Me.ANC1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC1_G20
        '
        Me.ANC1_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC1_G20.Location = New System.Drawing.Point(1045, 58)
        Me.ANC1_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC1_G20.Name = "ANC1_G20"
        Me.ANC1_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC1_G20.TabIndex = 1002
        Me.ANC1_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.DarkGray
        Me.Label229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(1156, 2)
        Me.Label229.Margin = New System.Windows.Forms.Padding(0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(113, 49)
        Me.Label229.TabIndex = 211
        Me.Label229.Text = "Jumla" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.DarkGray
        Me.Label228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(1041, 2)
        Me.Label228.Margin = New System.Windows.Forms.Padding(0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(113, 49)
        Me.Label228.TabIndex = 210
        Me.Label228.Text = "Umri Miaka 20 au zaidi"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.DarkGray
        Me.Label227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(926, 2)
        Me.Label227.Margin = New System.Windows.Forms.Padding(0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(113, 49)
        Me.Label227.TabIndex = 209
        Me.Label227.Text = "Umri < miaka 20"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 1691)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(32, 20)
        Me.Label152.TabIndex = 133
        Me.Label152.Text = "5m"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 1652)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(22, 20)
        Me.Label150.TabIndex = 131
        Me.Label150.Text = "5l"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 1613)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(26, 20)
        Me.Label148.TabIndex = 129
        Me.Label148.Text = "5k"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(6, 1574)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(22, 20)
        Me.Label146.TabIndex = 127
        Me.Label146.Text = "5j"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(6, 1535)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(22, 20)
        Me.Label144.TabIndex = 125
        Me.Label144.Text = "5i"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(6, 1496)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(27, 20)
        Me.Label142.TabIndex = 123
        Me.Label142.Text = "5h"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(6, 1457)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(27, 20)
        Me.Label140.TabIndex = 121
        Me.Label140.Text = "5g"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 1418)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(23, 20)
        Me.Label138.TabIndex = 119
        Me.Label138.Text = "5f"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(6, 1379)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(27, 20)
        Me.Label136.TabIndex = 117
        Me.Label136.Text = "5e"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(95, 1340)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(467, 20)
        Me.Label135.TabIndex = 116
        Me.Label135.Text = "Wajawazito Waliokutwa na VVU (positive) kipimo cha kwanza"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(6, 1340)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(27, 20)
        Me.Label134.TabIndex = 115
        Me.Label134.Text = "5d"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(95, 1301)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(409, 20)
        Me.Label133.TabIndex = 114
        Me.Label133.Text = "Wajawazito Waliopima VVU kipimo cha kwanza kliniki"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 1301)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(27, 20)
        Me.Label132.TabIndex = 113
        Me.Label132.Text = "5c"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(95, 1262)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(538, 20)
        Me.Label131.TabIndex = 112
        Me.Label131.Text = "Wajawazito wote waliopata ushauri nasaha kabla ya kupima VVU kliniki"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 1262)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(27, 20)
        Me.Label130.TabIndex = 111
        Me.Label130.Text = "5b"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(95, 1223)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(429, 20)
        Me.Label129.TabIndex = 110
        Me.Label129.Text = "Tayari  wana maambukizi ya VVU kabla ya kuanza kliniki"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 1223)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(27, 20)
        Me.Label128.TabIndex = 109
        Me.Label128.Text = "5a"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label127, 4)
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(91, 1184)
        Me.Label127.Margin = New System.Windows.Forms.Padding(0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(1178, 37)
        Me.Label127.TabIndex = 108
        Me.Label127.Text = "PMTCT"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.DarkGray
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(2, 1184)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(87, 37)
        Me.Label126.TabIndex = 107
        Me.Label126.Text = "5"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Location = New System.Drawing.Point(95, 1145)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(825, 37)
        Me.Label107.TabIndex = 88
        Me.Label107.Text = "Wenza/wanaume waliopata tiba sahihi ya magonjwa ya ngono yasio kaswende"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Location = New System.Drawing.Point(6, 1145)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(79, 37)
        Me.Label106.TabIndex = 87
        Me.Label106.Text = "4r"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Location = New System.Drawing.Point(95, 1106)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(825, 37)
        Me.Label105.TabIndex = 86
        Me.Label105.Text = "Wenza/waume waliopatikana na magonjwa ya  mambukizo ya ngono yasio kaswende "
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Location = New System.Drawing.Point(6, 1106)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(79, 37)
        Me.Label104.TabIndex = 85
        Me.Label104.Text = "4q"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Location = New System.Drawing.Point(95, 1067)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(825, 37)
        Me.Label103.TabIndex = 84
        Me.Label103.Text = "Waliopata tiba sahihi ya  magonjwa ya mambukizo ya ngono yasio kaswende "
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Location = New System.Drawing.Point(6, 1067)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(79, 37)
        Me.Label102.TabIndex = 83
        Me.Label102.Text = "4p"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Location = New System.Drawing.Point(95, 1028)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(825, 37)
        Me.Label101.TabIndex = 82
        Me.Label101.Text = "Waliopatikana na magonjwa ya mambukizo ya ngono yasio kaswende"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Location = New System.Drawing.Point(6, 1028)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(79, 37)
        Me.Label100.TabIndex = 81
        Me.Label100.Text = "4o"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Location = New System.Drawing.Point(95, 989)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(825, 37)
        Me.Label99.TabIndex = 80
        Me.Label99.Text = "Wenza/waume waliopata matibabu ya Kaswende"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Location = New System.Drawing.Point(6, 989)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(79, 37)
        Me.Label98.TabIndex = 79
        Me.Label98.Text = "4n"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Location = New System.Drawing.Point(95, 950)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(825, 37)
        Me.Label97.TabIndex = 78
        Me.Label97.Text = "Wenza/Waume Waliogundulika na maambukizi ya Kaswende"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Location = New System.Drawing.Point(6, 950)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(79, 37)
        Me.Label96.TabIndex = 77
        Me.Label96.Text = "4m"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Location = New System.Drawing.Point(95, 911)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(825, 37)
        Me.Label95.TabIndex = 76
        Me.Label95.Text = "Wenza/Waume waliopima Kaswende"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Location = New System.Drawing.Point(6, 911)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(79, 37)
        Me.Label94.TabIndex = 75
        Me.Label94.Text = "4l"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(95, 872)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(825, 37)
        Me.Label93.TabIndex = 74
        Me.Label93.Text = "Waliopata matibabu ya Kaswende"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(6, 872)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(79, 37)
        Me.Label92.TabIndex = 73
        Me.Label92.Text = "4k"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(95, 833)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(825, 37)
        Me.Label91.TabIndex = 72
        Me.Label91.Text = "Waliogundulika na maambukizi ya Kaswende"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(6, 833)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(79, 37)
        Me.Label90.TabIndex = 71
        Me.Label90.Text = "4j"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(95, 794)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(825, 37)
        Me.Label89.TabIndex = 70
        Me.Label89.Text = "Waliopima Kaswendwe"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(6, 794)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(79, 37)
        Me.Label88.TabIndex = 69
        Me.Label88.Text = "4i"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(95, 755)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(825, 37)
        Me.Label87.TabIndex = 68
        Me.Label87.Text = "Protein kwenye mkojo"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 755)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(79, 37)
        Me.Label86.TabIndex = 67
        Me.Label86.Text = "4h"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(95, 716)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(825, 37)
        Me.Label85.TabIndex = 66
        Me.Label85.Text = "Sukari kwenye mkojo"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(6, 716)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 37)
        Me.Label84.TabIndex = 65
        Me.Label84.Text = "4g"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(95, 677)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(825, 37)
        Me.Label83.TabIndex = 64
        Me.Label83.Text = "Kifua kikuu"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 677)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 37)
        Me.Label82.TabIndex = 63
        Me.Label82.Text = "4f"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(95, 638)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(825, 37)
        Me.Label81.TabIndex = 62
        Me.Label81.Text = "Shinikizo la damu (BP ≥140/90mm/hg)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 638)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(79, 37)
        Me.Label80.TabIndex = 61
        Me.Label80.Text = "4e"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(95, 599)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(825, 37)
        Me.Label79.TabIndex = 60
        Me.Label79.Text = "Upungufu mkubwa wa damu <8.5g/dl – Anaemia hudhurio la kwanza"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(6, 599)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 37)
        Me.Label78.TabIndex = 59
        Me.Label78.Text = "4d"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(95, 560)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(825, 37)
        Me.Label77.TabIndex = 58
        Me.Label77.Text = "Umri zaidi ya miaka 35"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 560)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(79, 37)
        Me.Label76.TabIndex = 57
        Me.Label76.Text = "4c"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(95, 521)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(825, 37)
        Me.Label75.TabIndex = 56
        Me.Label75.Text = "Umri chini ya miaka 20"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(6, 521)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(79, 37)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "4b"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(95, 482)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(825, 37)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = "Mimba zaidi ya 4"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(6, 482)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 37)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "4a"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label71, 4)
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(91, 443)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(1178, 37)
        Me.Label71.TabIndex = 52
        Me.Label71.Text = "Vidokezo vya Hatari"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.DarkGray
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(2, 443)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(87, 37)
        Me.Label70.TabIndex = 51
        Me.Label70.Text = "4"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(95, 404)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(825, 37)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Wajawazito waliopata Chanjo ya TT2+"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 404)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 37)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(95, 365)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(825, 37)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Idadi ya wajawazito waliopima damu hudhurio la kwanza"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 365)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 37)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "2e"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(95, 326)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(825, 37)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Jumla  ya Mahudhurio yote (2a+2b+2c)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(95, 287)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(825, 37)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = " Hudhurio la nne wajawazito wote"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 287)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 37)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "2d"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(95, 248)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(825, 37)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Wateja wa marudio"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
