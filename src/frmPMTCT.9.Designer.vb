Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label63.Text = "MC 08: Jumla ya watoto waliopimwa VVU katika robo hii ya mwaka kwa kipimo cha kwanza  DNA - PCR"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(6, 407)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(1151, 43)
        Me.Label64.TabIndex = 136
        Me.Label64.Text = "MC 09: Jumla ya watoto waliochukuliwa kipimo cha kwanza cha DNA PCR (DBS) ndani y" &
    "a miezi miwili ya umri wa mtoto katika robo hii ya mwaka"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(6, 452)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(1151, 43)
        Me.Label65.TabIndex = 139
        Me.Label65.Text = "MC 10: Jumla ya watoto waliopimwa VVU katika robo hii ya mwaka kwa kipimo cha kwa" &
    "nza cha Antibody"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MC06
        '
        Me.MC06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC06.Location = New System.Drawing.Point(1170, 282)
        Me.MC06.Margin = New System.Windows.Forms.Padding(4)
        Me.MC06.Name = "MC06"
        Me.MC06.Size = New System.Drawing.Size(97, 22)
        Me.MC06.TabIndex = 1606
        Me.MC06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC07
        '
        Me.MC07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC07.Location = New System.Drawing.Point(1170, 327)
        Me.MC07.Margin = New System.Windows.Forms.Padding(4)
        Me.MC07.Name = "MC07"
        Me.MC07.Size = New System.Drawing.Size(97, 22)
        Me.MC07.TabIndex = 1607
        Me.MC07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC10
        '
        Me.MC10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC10.Location = New System.Drawing.Point(1170, 462)
        Me.MC10.Margin = New System.Windows.Forms.Padding(4)
        Me.MC10.Name = "MC10"
        Me.MC10.Size = New System.Drawing.Size(97, 22)
        Me.MC10.TabIndex = 1610
        Me.MC10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(1167, 2)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(103, 43)
        Me.Label66.TabIndex = 25
        Me.Label66.Text = "Number"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(6, 497)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(1151, 43)
        Me.Label67.TabIndex = 246
        Me.Label67.Text = "MC 11: Jumla ya watoto waliothibitika kuwa na VVU katika robo hii ya mwaka kwa ku" &
    "tumia kipimo cha kwanza cha DNA-PCR"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(6, 542)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(1151, 43)
        Me.Label68.TabIndex = 247
        Me.Label68.Text = "MC 12: Jumla ya watoto waliothibitika kuwa na VVU kwa kutumia kipimo cha kwanza c" &
    "ha DNA-PCR ndani ya miezi miwili ya umri wa mtoto katika                   robo hii ya" &
    " mwaka"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(6, 587)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(1151, 43)
        Me.Label69.TabIndex = 248
        Me.Label69.Text = "MC 13: Jumla ya watoto waliopimwa VVU kwa kipimo cha pili  (Antibody AU PCR) wiki" &
    " 6 baada ya mtoto kuacha kunyonya katika robo hii ya                           mwaka"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MC11
        '
        Me.MC11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC11.Location = New System.Drawing.Point(1170, 507)
        Me.MC11.Margin = New System.Windows.Forms.Padding(4)
        Me.MC11.Name = "MC11"
        Me.MC11.Size = New System.Drawing.Size(97, 22)
        Me.MC11.TabIndex = 1611
        Me.MC11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC12
        '
        Me.MC12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC12.Location = New System.Drawing.Point(1170, 552)
        Me.MC12.Margin = New System.Windows.Forms.Padding(4)
        Me.MC12.Name = "MC12"
        Me.MC12.Size = New System.Drawing.Size(97, 22)
        Me.MC12.TabIndex = 1612
        Me.MC12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC13
        '
        Me.MC13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC13.Location = New System.Drawing.Point(1170, 597)
        Me.MC13.Margin = New System.Windows.Forms.Padding(4)
        Me.MC13.Name = "MC13"
        Me.MC13.Size = New System.Drawing.Size(97, 22)
        Me.MC13.TabIndex = 1613
        Me.MC13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC14
        '
        Me.MC14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC14.Location = New System.Drawing.Point(1170, 642)
        Me.MC14.Margin = New System.Windows.Forms.Padding(4)
        Me.MC14.Name = "MC14"
        Me.MC14.Size = New System.Drawing.Size(97, 22)
        Me.MC14.TabIndex = 1614
        Me.MC14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(6, 632)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(1151, 43)
        Me.Label108.TabIndex = 254
        Me.Label108.Text = "MC 14: Jumla ya watoto waliothibitika kuwa na VVU kwa kipimo cha pili cha DNA PCR" &
    " katika robo hii ya mwaka"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(6, 677)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(1151, 43)
        Me.Label109.TabIndex = 255
        Me.Label109.Text = "MC 15: Jumla ya wazazi/walezi waliopata majibu ya kipimo cha VVU cha watoto katik" &
    "a robo hii ya mwaka "
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(6, 722)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(1151, 43)
        Me.Label110.TabIndex = 256
        Me.Label110.Text = "MC 16: Jumla ya watoto waliopimwa VVU kwa kutumia kipimo cha Antibody wakiwa na u" &
    "mri wa miezi 18  katika robo hii ya mwaka"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(6, 767)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(1151, 43)
        Me.Label111.TabIndex = 257
        Me.Label111.Text = "MC 17: Jumla ya watoto waliothibitika kuwa na VVU wakiwa na umri wa miezi 18 kutu" &
    "mia kipimo cha Antibody katika robo hii ya mwaka"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(6, 812)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(1151, 43)
        Me.Label112.TabIndex = 258
        Me.Label112.Text = "MC 18: Jumla ya watoto walioandikishwa kwenye vituo vya huduma na matibabu (CTC) " &
    "katika robo hii ya mwaka"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MC15
        '
        Me.MC15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC15.Location = New System.Drawing.Point(1170, 687)
        Me.MC15.Margin = New System.Windows.Forms.Padding(4)
        Me.MC15.Name = "MC15"
        Me.MC15.Size = New System.Drawing.Size(97, 22)
        Me.MC15.TabIndex = 1615
        Me.MC15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC16
        '
        Me.MC16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC16.Location = New System.Drawing.Point(1170, 732)
        Me.MC16.Margin = New System.Windows.Forms.Padding(4)
        Me.MC16.Name = "MC16"
        Me.MC16.Size = New System.Drawing.Size(97, 22)
        Me.MC16.TabIndex = 1616
        Me.MC16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC17
        '
        Me.MC17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC17.Location = New System.Drawing.Point(1170, 777)
        Me.MC17.Margin = New System.Windows.Forms.Padding(4)
        Me.MC17.Name = "MC17"
        Me.MC17.Size = New System.Drawing.Size(97, 22)
        Me.MC17.TabIndex = 1617
        Me.MC17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MC18
        '
        Me.MC18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC18.Location = New System.Drawing.Point(1170, 822)
        Me.MC18.Margin = New System.Windows.Forms.Padding(4)
        Me.MC18.Name = "MC18"
        Me.MC18.Size = New System.Drawing.Size(97, 22)
        Me.MC18.TabIndex = 1618
        Me.MC18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(6, 857)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(1151, 43)
        Me.Label113.TabIndex = 263
        Me.Label113.Text = "MC 19: Idadi ya wanawake waliopewa unasihi na kutumia njia za uzazi wa mpango  kat" &
    "ika robo hii ya mwaka"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MC19
        '
        Me.MC19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC19.Location = New System.Drawing.Point(1170, 867)
        Me.MC19.Margin = New System.Windows.Forms.Padding(4)
        Me.MC19.Name = "MC19"
        Me.MC19.Size = New System.Drawing.Size(97, 22)
        Me.MC19.TabIndex = 1619
        Me.MC19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(6, 182)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(1151, 43)
        Me.Label56.TabIndex = 134
        Me.Label56.Text = "MC 04: Jumla ya watoto wapya wanaonyonya maziwa ya mama pekee katika robo hii ya m" &
    "waka"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 272)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(1151, 43)
        Me.Label29.TabIndex = 109
        Me.Label29.Text = "MC 06: Jumla ya watoto walioanzishiwa dawa ya co-trimoxazole (CTX) katika robo hii" &
    " ya mwaka"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(6, 227)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(1151, 43)
        Me.Label61.TabIndex = 135
        Me.Label61.Text = "MC 05: Jumla ya watoto wapya wanaotumia maziwa mbadala katika robo hii ya mwaka"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPMTCT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1380, 918)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPMTCT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPMTCT"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ANC.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.LD.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MC.ResumeLayout(False)
        Me.MC.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
