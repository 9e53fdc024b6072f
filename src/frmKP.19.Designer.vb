Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal
        '
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Enabled = False
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Location = New Point(1560, 888)
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal"
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.TabIndex = 21919
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.TabStop = False
        HTS_SELF_SexPartner_ResultReturned_Un_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_Total
        '
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Enabled = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Location = New Point(2970, 817)
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_Total"
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.TabIndex = 21918
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.TabStop = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal
        '
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Enabled = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Location = New Point(2829, 817)
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal"
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.TabIndex = 21917
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.TabStop = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal
        '
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Enabled = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Location = New Point(1560, 817)
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal"
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.TabIndex = 21916
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.TabStop = False
        HTS_SELF_SexPartner_ResultReturned_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_Total
        '
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Enabled = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Location = New Point(2970, 746)
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_Total"
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.TabIndex = 21915
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.TabStop = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal
        '
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Enabled = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Location = New Point(2829, 746)
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal"
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.TabIndex = 21914
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.TabStop = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal
        '
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Enabled = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Location = New Point(1560, 746)
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal"
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.TabIndex = 21913
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.TabStop = False
        HTS_SELF_Self_ResultReturned_Un_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_Total
        '
        HTS_SELF_Self_ResultReturned_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Assisted_Total.Enabled = False
        HTS_SELF_Self_ResultReturned_Assisted_Total.Location = New Point(2970, 675)
        HTS_SELF_Self_ResultReturned_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Assisted_Total.Name = "HTS_SELF_Self_ResultReturned_Assisted_Total"
        HTS_SELF_Self_ResultReturned_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Self_ResultReturned_Assisted_Total.TabIndex = 21912
        HTS_SELF_Self_ResultReturned_Assisted_Total.TabStop = False
        HTS_SELF_Self_ResultReturned_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_FTotal
        '
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Enabled = False
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Location = New Point(2829, 675)
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Name = "HTS_SELF_Self_ResultReturned_Assisted_FTotal"
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.TabIndex = 21911
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.TabStop = False
        HTS_SELF_Self_ResultReturned_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_MTotal
        '
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Enabled = False
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Location = New Point(1560, 675)
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Name = "HTS_SELF_Self_ResultReturned_Assisted_MTotal"
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.TabIndex = 21910
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.TabStop = False
        HTS_SELF_Self_ResultReturned_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_Total
        '
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Enabled = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Location = New Point(2970, 533)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_Total"
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.TabIndex = 21909
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.TabStop = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal
        '
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Enabled = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Location = New Point(2829, 533)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal"
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.TabIndex = 21908
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.TabStop = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal
        '
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Enabled = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Location = New Point(1560, 533)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal"
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.TabIndex = 21907
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.TabStop = False
        HTS_SELF_Other_KitsDistributed_Un_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_Total
        '
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Enabled = False
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Location = New Point(2970, 462)
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Name = "HTS_SELF_Other_KitsDistributed_Assisted_Total"
        HTS_SELF_Other_KitsDistributed_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Other_KitsDistributed_Assisted_Total.TabIndex = 21906
        HTS_SELF_Other_KitsDistributed_Assisted_Total.TabStop = False
        HTS_SELF_Other_KitsDistributed_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_FTotal
        '
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Enabled = False
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Location = New Point(2829, 462)
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Name = "HTS_SELF_Other_KitsDistributed_Assisted_FTotal"
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.TabIndex = 21905
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.TabStop = False
        HTS_SELF_Other_KitsDistributed_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_MTotal
        '
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Enabled = False
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Location = New Point(1560, 462)
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Name = "HTS_SELF_Other_KitsDistributed_Assisted_MTotal"
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.TabIndex = 21904
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.TabStop = False
        HTS_SELF_Other_KitsDistributed_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Location = New Point(2970, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.TabIndex = 21903
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Location = New Point(2829, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.TabIndex = 21902
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Location = New Point(1560, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.TabIndex = 21901
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_Total
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Location = New Point(2970, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_Total"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.TabIndex = 21900
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Location = New Point(2829, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.TabIndex = 21899
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Enabled = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Location = New Point(1560, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.TabIndex = 21898
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.TabStop = False
        HTS_SELF_SexPartner_KitsDistributed_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_Total
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Enabled = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Location = New Point(2970, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_Total"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.TabIndex = 21897
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.TabStop = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Enabled = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Location = New Point(2829, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.TabIndex = 21896
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.TabStop = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Enabled = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Location = New Point(1560, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.TabIndex = 21895
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.TabStop = False
        HTS_SELF_Self_KitsDistributed_Un_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_Total
        '
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Assisted_Total.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Enabled = False
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Location = New Point(2970, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Name = "HTS_SELF_Self_KitsDistributed_Assisted_Total"
        HTS_SELF_Self_KitsDistributed_Assisted_Total.Size = New Size(271, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_Total.TabIndex = 21894
        HTS_SELF_Self_KitsDistributed_Assisted_Total.TabStop = False
        HTS_SELF_Self_KitsDistributed_Assisted_Total.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_FTotal
        '
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Enabled = False
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Location = New Point(2829, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Name = "HTS_SELF_Self_KitsDistributed_Assisted_FTotal"
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.TabIndex = 21893
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.TabStop = False
        HTS_SELF_Self_KitsDistributed_Assisted_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_MTotal
        '
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.BackColor = SystemColors.Info
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Enabled = False
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Location = New Point(1560, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Name = "HTS_SELF_Self_KitsDistributed_Assisted_MTotal"
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.TabIndex = 21892
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.TabStop = False
        HTS_SELF_Self_KitsDistributed_Assisted_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'Label246
        '
        Label246.AutoSize = True
        Label246.BackColor = SystemColors.AppWorkspace
        TableLayoutPanel_HTS_SELF.SetColumnSpan(Label246, 21)
        Label246.Dock = DockStyle.Fill
        Label246.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label246.Location = New Point(2, 2176)
        Label246.Margin = New Padding(0)
        Label246.Name = "Label246"
        Label246.Size = New Size(3244, 69)
        Label246.TabIndex = 21882
        Label246.Text = "5. HIV self test  confirmed hiv positive linked to CTC"
        Label246.TextAlign = ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Label242.AutoSize = True
        Label242.Dock = DockStyle.Fill
        Label242.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label242.Location = New Point(2, 2034)
        Label242.Margin = New Padding(0)
        Label242.Name = "Label242"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label242, 2)
        Label242.Size = New Size(181, 140)
        Label242.TabIndex = 21882
        Label242.Text = "Other"
        Label242.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Label225.AutoSize = True
        Label225.Dock = DockStyle.Fill
        Label225.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label225.Location = New Point(185, 2105)
        Label225.Margin = New Padding(0)
        Label225.Name = "Label225"
        Label225.Size = New Size(240, 69)
        Label225.TabIndex = 21888
        Label225.Text = "Un-Assisted"
        Label225.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Label243.AutoSize = True
        Label243.Dock = DockStyle.Fill
        Label243.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label243.Location = New Point(2, 1892)
        Label243.Margin = New Padding(0)
        Label243.Name = "Label243"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label243, 2)
        Label243.Size = New Size(181, 140)
        Label243.TabIndex = 21883
        Label243.Text = "Sex Partner"
        Label243.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.Dock = DockStyle.Fill
        Label222.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label222.Location = New Point(185, 1963)
        Label222.Margin = New Padding(0)
        Label222.Name = "Label222"
        Label222.Size = New Size(240, 69)
        Label222.TabIndex = 21886
        Label222.Text = "Un-Assisted"
        Label222.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Label245.AutoSize = True
        Label245.Dock = DockStyle.Fill
        Label245.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label245.Location = New Point(2, 1750)
        Label245.Margin = New Padding(0)
        Label245.Name = "Label245"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label245, 2)
        Label245.Size = New Size(181, 140)
        Label245.TabIndex = 21884
        Label245.Text = "Self"
        Label245.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Label228.AutoSize = True
        Label228.Dock = DockStyle.Fill
        Label228.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label228.Location = New Point(185, 2034)
        Label228.Margin = New Padding(0)
        Label228.Name = "Label228"
        Label228.Size = New Size(240, 69)
        Label228.TabIndex = 21887
        Label228.Text = "Assisted"
        Label228.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Label170.AutoSize = True
        Label170.Dock = DockStyle.Fill
        Label170.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label170.Location = New Point(2, 1537)
        Label170.Margin = New Padding(0)
        Label170.Name = "Label170"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label170, 2)
        Label170.Size = New Size(181, 140)
        Label170.TabIndex = 21875
        Label170.Text = "Other"
        Label170.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Label224.AutoSize = True
        Label224.Dock = DockStyle.Fill
        Label224.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label224.Location = New Point(185, 1750)
        Label224.Margin = New Padding(0)
        Label224.Name = "Label224"
        Label224.Size = New Size(240, 69)
        Label224.TabIndex = 21885
        Label224.Text = "Assisted"
        Label224.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Label171.AutoSize = True
        Label171.Dock = DockStyle.Fill
        Label171.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label171.Location = New Point(2, 1395)
        Label171.Margin = New Padding(0)
        Label171.Name = "Label171"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label171, 2)
        Label171.Size = New Size(181, 140)
        Label171.TabIndex = 21876
        Label171.Text = "Sex Partner"
        Label171.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Dock = DockStyle.Fill
        Label214.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label214.Location = New Point(185, 1537)
        Label214.Margin = New Padding(0)
        Label214.Name = "Label214"
        Label214.Size = New Size(240, 69)
        Label214.TabIndex = 21879
        Label214.Text = "Assisted"
        Label214.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Label217.AutoSize = True
        Label217.Dock = DockStyle.Fill
        Label217.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label217.Location = New Point(185, 1395)
        Label217.Margin = New Padding(0)
        Label217.Name = "Label217"
        Label217.Size = New Size(240, 69)
        Label217.TabIndex = 21881
        Label217.Text = "Assisted"
        Label217.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Label221.AutoSize = True
        Label221.Dock = DockStyle.Fill
        Label221.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label221.Location = New Point(185, 1892)
        Label221.Margin = New Padding(0)
        Label221.Name = "Label221"
        Label221.Size = New Size(240, 69)
        Label221.TabIndex = 21883
        Label221.Text = "Assisted"
        Label221.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Dock = DockStyle.Fill
        Label218.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label218.Location = New Point(185, 1466)
        Label218.Margin = New Padding(0)
        Label218.Name = "Label218"
        Label218.Size = New Size(240, 69)
        Label218.TabIndex = 21884
        Label218.Text = "Un-Assisted"
        Label218.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Label215.AutoSize = True
        Label215.Dock = DockStyle.Fill
        Label215.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label215.Location = New Point(185, 1608)
        Label215.Margin = New Padding(0)
        Label215.Name = "Label215"
        Label215.Size = New Size(240, 69)
        Label215.TabIndex = 21882
        Label215.Text = "Un-Assisted"
        Label215.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Dock = DockStyle.Fill
        Label163.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label163.Location = New Point(185, 1821)
        Label163.Margin = New Padding(0)
        Label163.Name = "Label163"
        Label163.Size = New Size(240, 69)
        Label163.TabIndex = 21880
        Label163.Text = "Un-Assisted"
        Label163.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Label172.AutoSize = True
        Label172.Dock = DockStyle.Fill
        Label172.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label172.Location = New Point(2, 1253)
        Label172.Margin = New Padding(0)
        Label172.Name = "Label172"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label172, 2)
        Label172.Size = New Size(181, 140)
        Label172.TabIndex = 21877
        Label172.Text = "Self"
        Label172.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.Dock = DockStyle.Fill
        Label173.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label173.Location = New Point(185, 1324)
        Label173.Margin = New Padding(0)
        Label173.Name = "Label173"
        Label173.Size = New Size(240, 69)
        Label173.TabIndex = 21878
        Label173.Text = "Un-Assisted"
        Label173.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Label194.AutoSize = True
        Label194.BackColor = SystemColors.ButtonFace
        Label194.Dock = DockStyle.Fill
        Label194.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label194.Location = New Point(2688, 2247)
        Label194.Margin = New Padding(5, 0, 5, 0)
        Label194.Name = "Label194"
        Label194.Size = New Size(129, 86)
        Label194.TabIndex = 0
        Label194.Text = "50+ years"
        Label194.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Label199.AutoSize = True
        Label199.BackColor = SystemColors.ButtonFace
        Label199.Dock = DockStyle.Fill
        Label199.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label199.Location = New Point(2547, 2247)
        Label199.Margin = New Padding(5, 0, 5, 0)
        Label199.Name = "Label199"
        Label199.Size = New Size(129, 86)
        Label199.TabIndex = 0
        Label199.Text = "45-49 years"
        Label199.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Label200.AutoSize = True
        Label200.BackColor = SystemColors.ButtonFace
        Label200.Dock = DockStyle.Fill
        Label200.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label200.Location = New Point(2406, 2247)
        Label200.Margin = New Padding(5, 0, 5, 0)
        Label200.Name = "Label200"
        Label200.Size = New Size(129, 86)
        Label200.TabIndex = 0
        Label200.Text = "40-44 years"
        Label200.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Label201.AutoSize = True
        Label201.BackColor = SystemColors.ButtonFace
        Label201.Dock = DockStyle.Fill
        Label201.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label201.Location = New Point(2265, 2247)
        Label201.Margin = New Padding(5, 0, 5, 0)
        Label201.Name = "Label201"
        Label201.Size = New Size(129, 86)
        Label201.TabIndex = 0
        Label201.Text = "35-39 years"
        Label201.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.BackColor = SystemColors.ButtonFace
        Label202.Dock = DockStyle.Fill
        Label202.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label202.Location = New Point(2124, 2247)
        Label202.Margin = New Padding(5, 0, 5, 0)
        Label202.Name = "Label202"
        Label202.Size = New Size(129, 86)
        Label202.TabIndex = 0
        Label202.Text = "30-34 years"
        Label202.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Label203.AutoSize = True
        Label203.BackColor = SystemColors.ButtonFace
        Label203.Dock = DockStyle.Fill
        Label203.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label203.Location = New Point(1983, 2247)
        Label203.Margin = New Padding(5, 0, 5, 0)
        Label203.Name = "Label203"
        Label203.Size = New Size(129, 86)
        Label203.TabIndex = 0
        Label203.Text = "25-29 years"
        Label203.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Label204.AutoSize = True
        Label204.BackColor = SystemColors.ButtonFace
        Label204.Dock = DockStyle.Fill
        Label204.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label204.Location = New Point(1842, 2247)
        Label204.Margin = New Padding(5, 0, 5, 0)
        Label204.Name = "Label204"
        Label204.Size = New Size(129, 86)
        Label204.TabIndex = 0
        Label204.Text = "20-24 years"
        Label204.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Label205.AutoSize = True
        Label205.BackColor = SystemColors.ButtonFace
        Label205.Dock = DockStyle.Fill
        Label205.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label205.Location = New Point(1701, 2247)
        Label205.Margin = New Padding(5, 0, 5, 0)
        Label205.Name = "Label205"
        Label205.Size = New Size(129, 86)
        Label205.TabIndex = 0
        Label205.Text = "15-19 years"
        Label205.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Label206.AutoSize = True
        Label206.BackColor = SystemColors.ButtonFace
        Label206.Dock = DockStyle.Fill
        Label206.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label206.Location = New Point(1419, 2247)
        Label206.Margin = New Padding(5, 0, 5, 0)
        Label206.Name = "Label206"
        Label206.Size = New Size(129, 86)
        Label206.TabIndex = 0
        Label206.Text = "50+ years"
        Label206.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Label207.AutoSize = True
        Label207.BackColor = SystemColors.ButtonFace
        Label207.Dock = DockStyle.Fill
        Label207.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label207.Location = New Point(1278, 2247)
        Label207.Margin = New Padding(5, 0, 5, 0)
        Label207.Name = "Label207"
        Label207.Size = New Size(129, 86)
        Label207.TabIndex = 0
        Label207.Text = "45-49 years"
        Label207.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Label208.AutoSize = True
        Label208.BackColor = SystemColors.ButtonFace
        Label208.Dock = DockStyle.Fill
        Label208.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label208.Location = New Point(1137, 2247)
        Label208.Margin = New Padding(5, 0, 5, 0)
        Label208.Name = "Label208"
        Label208.Size = New Size(129, 86)
        Label208.TabIndex = 0
        Label208.Text = "40-44 years"
        Label208.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Label209.AutoSize = True
        Label209.BackColor = SystemColors.ButtonFace
        Label209.Dock = DockStyle.Fill
        Label209.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label209.Location = New Point(996, 2247)
        Label209.Margin = New Padding(5, 0, 5, 0)
        Label209.Name = "Label209"
        Label209.Size = New Size(129, 86)
        Label209.TabIndex = 0
        Label209.Text = "35-39 years"
        Label209.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Label210.AutoSize = True
        Label210.BackColor = SystemColors.ButtonFace
        Label210.Dock = DockStyle.Fill
        Label210.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label210.Location = New Point(855, 2247)
        Label210.Margin = New Padding(5, 0, 5, 0)
        Label210.Name = "Label210"
        Label210.Size = New Size(129, 86)
        Label210.TabIndex = 0
        Label210.Text = "30-34 years"
        Label210.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Label211.AutoSize = True
        Label211.BackColor = SystemColors.ButtonFace
        Label211.Dock = DockStyle.Fill
    End Sub

End Class
