Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_Total
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_Total"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.TabIndex = 21975
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.TabIndex = 21974
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.TabIndex = 21973
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_Total
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Location = New System.Drawing.Point(2970, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Name = "HTS_SELF_Self_LinkedCTC_Assisted_Total"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.TabIndex = 21972
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_FTotal
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Name = "HTS_SELF_Self_LinkedCTC_Assisted_FTotal"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.TabIndex = 21971
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_MTotal
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Name = "HTS_SELF_Self_LinkedCTC_Assisted_MTotal"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.TabIndex = 21970
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_LinkedCTC_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_Total
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_Total"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.TabIndex = 21966
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.TabIndex = 21965
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.TabIndex = 21964
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_Total
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Location = New System.Drawing.Point(2970, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Name = "HTS_SELF_Other_HIVPositive_Assisted_Total"
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.TabIndex = 21963
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_FTotal
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Name = "HTS_SELF_Other_HIVPositive_Assisted_FTotal"
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.TabIndex = 21962
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_MTotal
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Name = "HTS_SELF_Other_HIVPositive_Assisted_MTotal"
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.TabIndex = 21961
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_HIVPositive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.TabIndex = 21960
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.TabIndex = 21959
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.TabIndex = 21958
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Location = New System.Drawing.Point(2970, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_Total"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.TabIndex = 21957
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.TabIndex = 21956
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.TabIndex = 21955
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_Total
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_Total"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.TabIndex = 21954
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.TabIndex = 21953
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.TabIndex = 21952
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_Total
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Location = New System.Drawing.Point(2970, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Name = "HTS_SELF_Self_HIVPositive_Assisted_Total"
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.TabIndex = 21951
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_FTotal
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Name = "HTS_SELF_Self_HIVPositive_Assisted_FTotal"
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.TabIndex = 21950
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_MTotal
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Name = "HTS_SELF_Self_HIVPositive_Assisted_MTotal"
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.TabIndex = 21949
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_HIVPositive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_Total
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Name = "HTS_SELF_Other_Reactive_Un_Assisted_Total"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.TabIndex = 21948
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Name = "HTS_SELF_Other_Reactive_Un_Assisted_FTotal"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.TabIndex = 21947
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Name = "HTS_SELF_Other_Reactive_Un_Assisted_MTotal"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.TabIndex = 21946
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_Reactive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_Total
        '
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Location = New System.Drawing.Point(2970, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Name = "HTS_SELF_Other_Reactive_Assisted_Total"
        Me.HTS_SELF_Other_Reactive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_Total.TabIndex = 21945
        Me.HTS_SELF_Other_Reactive_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_Reactive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_FTotal
        '
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Name = "HTS_SELF_Other_Reactive_Assisted_FTotal"
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.TabIndex = 21944
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_Reactive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_MTotal
        '
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Name = "HTS_SELF_Other_Reactive_Assisted_MTotal"
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.TabIndex = 21943
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_Reactive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_Total"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.TabIndex = 21942
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.TabIndex = 21941
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.TabIndex = 21940
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Location = New System.Drawing.Point(2970, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Name = "HTS_SELF_SexPartner_Reactive_Assisted_Total"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.TabIndex = 21939
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Name = "HTS_SELF_SexPartner_Reactive_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.TabIndex = 21938
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_MTotal
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Name = "HTS_SELF_SexPartner_Reactive_Assisted_MTotal"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.TabIndex = 21937
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_SexPartner_Reactive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_Total
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Name = "HTS_SELF_Self_Reactive_Un_Assisted_Total"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.TabIndex = 21936
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Name = "HTS_SELF_Self_Reactive_Un_Assisted_FTotal"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.TabIndex = 21935
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Name = "HTS_SELF_Self_Reactive_Un_Assisted_MTotal"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.TabIndex = 21934
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_Reactive_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_Total
        '
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Enabled = False
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Location = New System.Drawing.Point(2970, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Name = "HTS_SELF_Self_Reactive_Assisted_Total"
        Me.HTS_SELF_Self_Reactive_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_Total.TabIndex = 21933
        Me.HTS_SELF_Self_Reactive_Assisted_Total.TabStop = False
        Me.HTS_SELF_Self_Reactive_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_FTotal
        '
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Name = "HTS_SELF_Self_Reactive_Assisted_FTotal"
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.TabIndex = 21932
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Self_Reactive_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_MTotal
        '
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Name = "HTS_SELF_Self_Reactive_Assisted_MTotal"
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.TabIndex = 21931
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Self_Reactive_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_Total
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_Total"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.TabIndex = 21927
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.TabIndex = 21926
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal
        '
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Location = New System.Drawing.Point(1560, 1030)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Name = "HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal"
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.TabIndex = 21925
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Un_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_Total
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Location = New System.Drawing.Point(2970, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Name = "HTS_SELF_Other_ResultReturned_Assisted_Total"
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.TabIndex = 21924
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_FTotal
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Location = New System.Drawing.Point(2829, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Name = "HTS_SELF_Other_ResultReturned_Assisted_FTotal"
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.TabIndex = 21923
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_ResultReturned_Assisted_MTotal
        '
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Enabled = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Location = New System.Drawing.Point(1560, 959)
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Name = "HTS_SELF_Other_ResultReturned_Assisted_MTotal"
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.TabIndex = 21922
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.TabStop = False
        Me.HTS_SELF_Other_ResultReturned_Assisted_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Enabled = False
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Location = New System.Drawing.Point(2970, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.Size = New System.Drawing.Size(271, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.TabIndex = 21921
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.TabStop = False
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Enabled = False
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Location = New System.Drawing.Point(2829, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.TabIndex = 21920
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.TabStop = False
    End Sub
End Class
