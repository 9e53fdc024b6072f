Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        RotatedLabel_Ixnenex47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex47.Image = Nothing
        RotatedLabel_Ixnenex47.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex47.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex47.Location = New System.Drawing.Point(2, 2)
        RotatedLabel_Ixnenex47.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex47.Name = "RotatedLabel_Ixnenex47"
        RotatedLabel_Ixnenex47.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex47, 3)
        RotatedLabel_Ixnenex47.Size = New System.Drawing.Size(228, 247)
        RotatedLabel_Ixnenex47.TabIndex = 3302
        RotatedLabel_Ixnenex48.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex48.BackColor = System.Drawing.SystemColors.Control
        RotatedLabel_Ixnenex48.Caption = "Hali za wateja"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex48, 2)
        RotatedLabel_Ixnenex48.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex48.Image = Nothing
        RotatedLabel_Ixnenex48.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex48.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex48.Location = New System.Drawing.Point(232, 2)
        RotatedLabel_Ixnenex48.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex48.Name = "RotatedLabel_Ixnenex48"
        RotatedLabel_Ixnenex48.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex48, 2)
        RotatedLabel_Ixnenex48.Size = New System.Drawing.Size(136, 156)
        RotatedLabel_Ixnenex48.TabIndex = 3293
        RotatedLabel_Ixnenex49.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex49.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex49.Caption = "Waliochelewa"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex49, 2)
        RotatedLabel_Ixnenex49.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex49.Image = Nothing
        RotatedLabel_Ixnenex49.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex49.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex49.Location = New System.Drawing.Point(370, 35)
        RotatedLabel_Ixnenex49.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex49.Name = "RotatedLabel_Ixnenex49"
        RotatedLabel_Ixnenex49.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex49.Size = New System.Drawing.Size(136, 123)
        RotatedLabel_Ixnenex49.TabIndex = 3292
        RotatedLabel_Ixnenex50.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex50.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex50.Caption = "Wapotevu"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex50, 2)
        RotatedLabel_Ixnenex50.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex50.Image = Nothing
        RotatedLabel_Ixnenex50.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex50.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex50.Location = New System.Drawing.Point(508, 35)
        RotatedLabel_Ixnenex50.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex50.Name = "RotatedLabel_Ixnenex50"
        RotatedLabel_Ixnenex50.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex50.Size = New System.Drawing.Size(136, 123)
        RotatedLabel_Ixnenex50.TabIndex = 3294
        RotatedLabel_Ixnenex51.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex51.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex51.Caption = "Wamepatikana hai na wako tayari kurudi CTC"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex51, 2)
        RotatedLabel_Ixnenex51.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex51.Image = Nothing
        RotatedLabel_Ixnenex51.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex51.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex51.Location = New System.Drawing.Point(646, 35)
        RotatedLabel_Ixnenex51.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex51.Name = "RotatedLabel_Ixnenex51"
        RotatedLabel_Ixnenex51.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex51.Size = New System.Drawing.Size(136, 123)
        RotatedLabel_Ixnenex51.TabIndex = 3295
        RotatedLabel_Ixnenex52.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex52.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex52.Caption = "Wamefariki"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex52, 2)
        RotatedLabel_Ixnenex52.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex52.Image = Nothing
        RotatedLabel_Ixnenex52.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex52.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex52.Location = New System.Drawing.Point(784, 35)
        RotatedLabel_Ixnenex52.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex52.Name = "RotatedLabel_Ixnenex52"
        RotatedLabel_Ixnenex52.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex52.Size = New System.Drawing.Size(136, 123)
        RotatedLabel_Ixnenex52.TabIndex = 3296
        RotatedLabel_Ixnenex53.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        RotatedLabel_Ixnenex53.BackColor = System.Drawing.SystemColors.Control
        RotatedLabel_Ixnenex53.Caption = "Kiwango cha utoro"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex53, 4)
        RotatedLabel_Ixnenex53.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex53.Image = Nothing
        RotatedLabel_Ixnenex53.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex53.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex53.Location = New System.Drawing.Point(370, 2)
        RotatedLabel_Ixnenex53.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex53.Name = "RotatedLabel_Ixnenex53"
        RotatedLabel_Ixnenex53.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        RotatedLabel_Ixnenex53.Size = New System.Drawing.Size(274, 31)
        RotatedLabel_Ixnenex53.TabIndex = 3297
        RotatedLabel_Ixnenex54.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        RotatedLabel_Ixnenex54.BackColor = System.Drawing.SystemColors.Control
        RotatedLabel_Ixnenex54.Caption = "Matokeo ya ufuatiliaji"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex54, 7)
        RotatedLabel_Ixnenex54.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex54.Image = Nothing
        RotatedLabel_Ixnenex54.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex54.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex54.Location = New System.Drawing.Point(646, 2)
        RotatedLabel_Ixnenex54.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex54.Name = "RotatedLabel_Ixnenex54"
        RotatedLabel_Ixnenex54.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        RotatedLabel_Ixnenex54.Size = New System.Drawing.Size(481, 31)
        RotatedLabel_Ixnenex54.TabIndex = 3298
        RotatedLabel_Ixnenex55.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex55.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex55.Caption = "Wamehamia kituo kingine"
        RotatedLabel_Ixnenex55.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex55.Image = Nothing
        RotatedLabel_Ixnenex55.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex55.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex55.Location = New System.Drawing.Point(922, 35)
        RotatedLabel_Ixnenex55.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex55.Name = "RotatedLabel_Ixnenex55"
        RotatedLabel_Ixnenex55.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex55, 2)
        RotatedLabel_Ixnenex55.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex55.TabIndex = 3282
        RotatedLabel_Ixnenex56.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex56.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex56.Caption = "Wameacha kuhudhuria kliniki (Opt out) "
        RotatedLabel_Ixnenex56.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex56.Image = Nothing
        RotatedLabel_Ixnenex56.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex56.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex56.Location = New System.Drawing.Point(991, 35)
        RotatedLabel_Ixnenex56.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex56.Name = "RotatedLabel_Ixnenex56"
        RotatedLabel_Ixnenex56.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex56, 2)
        RotatedLabel_Ixnenex56.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex56.TabIndex = 3283
        RotatedLabel_Ixnenex57.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex57.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex57.Caption = "Hawajapatikana"
        RotatedLabel_Ixnenex57.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex57.Image = Nothing
        RotatedLabel_Ixnenex57.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex57.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex57.Location = New System.Drawing.Point(1060, 35)
        RotatedLabel_Ixnenex57.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex57.Name = "RotatedLabel_Ixnenex57"
        RotatedLabel_Ixnenex57.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex57, 2)
        RotatedLabel_Ixnenex57.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex57.TabIndex = 3288
        RotatedLabel_Ixnenex58.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex58.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex58.Caption = "Walisahau"
        RotatedLabel_Ixnenex58.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex58.Image = Nothing
        RotatedLabel_Ixnenex58.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex58.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex58.Location = New System.Drawing.Point(1129, 35)
        RotatedLabel_Ixnenex58.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex58.Name = "RotatedLabel_Ixnenex58"
        RotatedLabel_Ixnenex58.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex58, 2)
        RotatedLabel_Ixnenex58.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex58.TabIndex = 3289
        RotatedLabel_Ixnenex59.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex59.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex59.Caption = "Walikuwa wagonjwa sana"
        RotatedLabel_Ixnenex59.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex59.Image = Nothing
        RotatedLabel_Ixnenex59.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex59.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex59.Location = New System.Drawing.Point(1198, 35)
        RotatedLabel_Ixnenex59.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex59.Name = "RotatedLabel_Ixnenex59"
        RotatedLabel_Ixnenex59.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex59, 2)
        RotatedLabel_Ixnenex59.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex59.TabIndex = 3290
        RotatedLabel_Ixnenex60.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex60.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex60.Caption = "Wateja waliorudi kwenye huduma ya CTC"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex60, 2)
        RotatedLabel_Ixnenex60.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex60.Image = Nothing
        RotatedLabel_Ixnenex60.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex60.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex60.Location = New System.Drawing.Point(1750, 35)
        RotatedLabel_Ixnenex60.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex60.Name = "RotatedLabel_Ixnenex60"
        RotatedLabel_Ixnenex60.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex60.Size = New System.Drawing.Size(136, 123)
        RotatedLabel_Ixnenex60.TabIndex = 3309
        RotatedLabel_Ixnenex61.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex61.Caption = "Pre-ART"
        RotatedLabel_Ixnenex61.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex61.Image = Nothing
        RotatedLabel_Ixnenex61.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex61.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex61.Location = New System.Drawing.Point(1755, 165)
        RotatedLabel_Ixnenex61.Margin = New System.Windows.Forms.Padding(5)
        RotatedLabel_Ixnenex61.Name = "RotatedLabel_Ixnenex61"
        RotatedLabel_Ixnenex61.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex61.Size = New System.Drawing.Size(57, 79)
        RotatedLabel_Ixnenex61.TabIndex = 3311
        RotatedLabel_Ixnenex62.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex62.Caption = "ART"
        RotatedLabel_Ixnenex62.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex62.Image = Nothing
        RotatedLabel_Ixnenex62.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex62.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex62.Location = New System.Drawing.Point(1824, 165)
        RotatedLabel_Ixnenex62.Margin = New System.Windows.Forms.Padding(5)
        RotatedLabel_Ixnenex62.Name = "RotatedLabel_Ixnenex62"
        RotatedLabel_Ixnenex62.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        RotatedLabel_Ixnenex62.Size = New System.Drawing.Size(57, 79)
        RotatedLabel_Ixnenex62.TabIndex = 3312
        RotatedLabel_Ixnenex63.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex63.BackColor = System.Drawing.SystemColors.ButtonFace
        RotatedLabel_Ixnenex63.Caption = "Kushindwa kijiweka wazi"
        RotatedLabel_Ixnenex63.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex63.Image = Nothing
        RotatedLabel_Ixnenex63.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex63.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex63.Location = New System.Drawing.Point(1267, 35)
        RotatedLabel_Ixnenex63.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex63.Name = "RotatedLabel_Ixnenex63"
        RotatedLabel_Ixnenex63.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex63, 2)
        RotatedLabel_Ixnenex63.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex63.TabIndex = 3303
        RotatedLabel_Ixnenex64.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex64.BackColor = System.Drawing.SystemColors.ButtonFace
        RotatedLabel_Ixnenex64.Caption = "Usafiri/Umbali"
        RotatedLabel_Ixnenex64.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex64.Image = Nothing
        RotatedLabel_Ixnenex64.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex64.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex64.Location = New System.Drawing.Point(1336, 35)
        RotatedLabel_Ixnenex64.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex64.Name = "RotatedLabel_Ixnenex64"
        RotatedLabel_Ixnenex64.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex64, 2)
        RotatedLabel_Ixnenex64.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex64.TabIndex = 3304
        RotatedLabel_Ixnenex65.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex65.BackColor = System.Drawing.SystemColors.ButtonFace
        RotatedLabel_Ixnenex65.Caption = "Kujisikia afadhali"
        RotatedLabel_Ixnenex65.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex65.Image = Nothing
        RotatedLabel_Ixnenex65.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex65.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex65.Location = New System.Drawing.Point(1405, 35)
        RotatedLabel_Ixnenex65.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex65.Name = "RotatedLabel_Ixnenex65"
        RotatedLabel_Ixnenex65.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex65, 2)
        RotatedLabel_Ixnenex65.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex65.TabIndex = 3299
        RotatedLabel_Ixnenex66.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex66.BackColor = System.Drawing.SystemColors.ButtonFace
        RotatedLabel_Ixnenex66.Caption = "Kukosa ruhusa kazini"
        RotatedLabel_Ixnenex66.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex66.Image = Nothing
        RotatedLabel_Ixnenex66.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex66.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex66.Location = New System.Drawing.Point(1474, 35)
        RotatedLabel_Ixnenex66.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex66.Name = "RotatedLabel_Ixnenex66"
        RotatedLabel_Ixnenex66.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex66, 2)
        RotatedLabel_Ixnenex66.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex66.TabIndex = 3305
        RotatedLabel_Ixnenex67.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex67.BackColor = System.Drawing.SystemColors.ButtonFace
        RotatedLabel_Ixnenex67.Caption = "Safari"
        RotatedLabel_Ixnenex67.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex67.Image = Nothing
        RotatedLabel_Ixnenex67.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex67.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex67.Location = New System.Drawing.Point(1543, 35)
        RotatedLabel_Ixnenex67.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex67.Name = "RotatedLabel_Ixnenex67"
        RotatedLabel_Ixnenex67.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex67, 2)
        RotatedLabel_Ixnenex67.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex67.TabIndex = 3306
        RotatedLabel_Ixnenex68.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex68.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex68.Caption = "Tiba Mbadala"
        RotatedLabel_Ixnenex68.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex68.Image = Nothing
        RotatedLabel_Ixnenex68.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex68.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex68.Location = New System.Drawing.Point(1612, 35)
        RotatedLabel_Ixnenex68.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex68.Name = "RotatedLabel_Ixnenex68"
        RotatedLabel_Ixnenex68.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex68, 2)
        RotatedLabel_Ixnenex68.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex68.TabIndex = 3291
        RotatedLabel_Ixnenex69.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        RotatedLabel_Ixnenex69.BackColor = System.Drawing.Color.WhiteSmoke
        RotatedLabel_Ixnenex69.Caption = "Mengineyo"
        RotatedLabel_Ixnenex69.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex69.Image = Nothing
        RotatedLabel_Ixnenex69.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex69.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex69.Location = New System.Drawing.Point(1681, 35)
        RotatedLabel_Ixnenex69.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex69.Name = "RotatedLabel_Ixnenex69"
        RotatedLabel_Ixnenex69.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        TableLayoutPanel1.SetRowSpan(RotatedLabel_Ixnenex69, 2)
        RotatedLabel_Ixnenex69.Size = New System.Drawing.Size(67, 214)
        RotatedLabel_Ixnenex69.TabIndex = 3310
        RotatedLabel_Ixnenex70.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        RotatedLabel_Ixnenex70.BackColor = System.Drawing.SystemColors.Control
        RotatedLabel_Ixnenex70.Caption = "Tracing Result"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex70, 2)
        RotatedLabel_Ixnenex70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex70.Image = Nothing
        RotatedLabel_Ixnenex70.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex70.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex70.Location = New System.Drawing.Point(1750, 2)
        RotatedLabel_Ixnenex70.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex70.Name = "RotatedLabel_Ixnenex70"
        RotatedLabel_Ixnenex70.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        RotatedLabel_Ixnenex70.Size = New System.Drawing.Size(136, 31)
        RotatedLabel_Ixnenex70.TabIndex = 3300
        RotatedLabel_Ixnenex71.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        RotatedLabel_Ixnenex71.BackColor = System.Drawing.SystemColors.Control
        RotatedLabel_Ixnenex71.Caption = "Sababu za utoro"
        TableLayoutPanel1.SetColumnSpan(RotatedLabel_Ixnenex71, 9)
        RotatedLabel_Ixnenex71.Dock = System.Windows.Forms.DockStyle.Fill
        RotatedLabel_Ixnenex71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RotatedLabel_Ixnenex71.Image = Nothing
        RotatedLabel_Ixnenex71.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        RotatedLabel_Ixnenex71.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        RotatedLabel_Ixnenex71.Location = New System.Drawing.Point(1129, 2)
        RotatedLabel_Ixnenex71.Margin = New System.Windows.Forms.Padding(0)
        RotatedLabel_Ixnenex71.Name = "RotatedLabel_Ixnenex71"
        RotatedLabel_Ixnenex71.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        RotatedLabel_Ixnenex71.Size = New System.Drawing.Size(619, 31)
        RotatedLabel_Ixnenex71.TabIndex = 3301
        Me.OldPE.AutoScroll = True
        Me.OldPE.Controls.Add(TableLayoutPanel23)
        Me.OldPE.Location = New System.Drawing.Point(4, 25)
        Me.OldPE.Margin = New System.Windows.Forms.Padding(4)
        Me.OldPE.Name = "OldPE"
        Me.OldPE.Padding = New System.Windows.Forms.Padding(4)
        Me.OldPE.Size = New System.Drawing.Size(2313, 1030)
        Me.OldPE.TabIndex = 1
        Me.OldPE.Text = "Old PE"
        Me.OldPE.UseVisualStyleBackColor = True

        TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        TableLayoutPanel23.ColumnCount = 28
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0!))
        TableLayoutPanel23.Controls.Add(Label6, 0, 3)
        TableLayoutPanel23.Controls.Add(Label8, 0, 5)
        TableLayoutPanel23.Controls.Add(Label10, 0, 7)
        TableLayoutPanel23.Controls.Add(Label12, 0, 9)
        TableLayoutPanel23.Controls.Add(Label13, 1, 3)
        TableLayoutPanel23.Controls.Add(Label14, 1, 8)
        TableLayoutPanel23.Controls.Add(Label7, 1, 4)
        TableLayoutPanel23.Controls.Add(Label9, 1, 5)
        TableLayoutPanel23.Controls.Add(Label11, 1, 6)
        TableLayoutPanel23.Controls.Add(Label15, 1, 7)
        TableLayoutPanel23.Controls.Add(Label16, 1, 9)
        TableLayoutPanel23.Controls.Add(Label21, 0, 11)
        TableLayoutPanel23.Controls.Add(Label17, 1, 10)
        TableLayoutPanel23.Controls.Add(Label18, 1, 11)
        TableLayoutPanel23.Controls.Add(Label19, 1, 12)
        TableLayoutPanel23.Controls.Add(Label20, 0, 13)
        TableLayoutPanel23.Controls.Add(PE030, 6, 4)
        TableLayoutPanel23.Controls.Add(PE031, 7, 4)
        TableLayoutPanel23.Controls.Add(PE032, 8, 4)
        TableLayoutPanel23.Controls.Add(PE033, 9, 4)
        TableLayoutPanel23.Controls.Add(PE080, 6, 6)
        TableLayoutPanel23.Controls.Add(PE081, 7, 6)
        TableLayoutPanel23.Controls.Add(PE082, 8, 6)
        TableLayoutPanel23.Controls.Add(PE083, 9, 6)
        TableLayoutPanel23.Controls.Add(PE054, 5, 5)
        TableLayoutPanel23.Controls.Add(PE055, 6, 5)
        TableLayoutPanel23.Controls.Add(PE056, 7, 5)
        TableLayoutPanel23.Controls.Add(PE057, 8, 5)
        TableLayoutPanel23.Controls.Add(PE058, 9, 5)
        TableLayoutPanel23.Controls.Add(PE026, 2, 4)
        TableLayoutPanel23.Controls.Add(PE027, 3, 4)
        TableLayoutPanel23.Controls.Add(PE028, 4, 4)
        TableLayoutPanel23.Controls.Add(PE051, 2, 5)
        TableLayoutPanel23.Controls.Add(PE052, 3, 5)
        TableLayoutPanel23.Controls.Add(PE076, 2, 6)
        TableLayoutPanel23.Controls.Add(PE077, 3, 6)
        TableLayoutPanel23.Controls.Add(PE053, 4, 5)
        TableLayoutPanel23.Controls.Add(PE029, 5, 4)
        TableLayoutPanel23.Controls.Add(PE079, 5, 6)
        TableLayoutPanel23.Controls.Add(PE078, 4, 6)
        TableLayoutPanel23.Controls.Add(PE104, 5, 7)
        TableLayoutPanel23.Controls.Add(PE105, 6, 7)
        TableLayoutPanel23.Controls.Add(PE106, 7, 7)
        TableLayoutPanel23.Controls.Add(PE107, 8, 7)
        TableLayoutPanel23.Controls.Add(PE108, 9, 7)
        TableLayoutPanel23.Controls.Add(PE133, 9, 8)
        TableLayoutPanel23.Controls.Add(PE132, 8, 8)
        TableLayoutPanel23.Controls.Add(PE131, 7, 8)
        TableLayoutPanel23.Controls.Add(PE130, 6, 8)
        TableLayoutPanel23.Controls.Add(PE034, 10, 4)
        TableLayoutPanel23.Controls.Add(PE059, 10, 5)
        TableLayoutPanel23.Controls.Add(PE084, 10, 6)
        TableLayoutPanel23.Controls.Add(PE109, 10, 7)
        TableLayoutPanel23.Controls.Add(PE129, 5, 8)
        TableLayoutPanel23.Controls.Add(PE154, 5, 9)
        TableLayoutPanel23.Controls.Add(PE179, 5, 10)
        TableLayoutPanel23.Controls.Add(PE155, 6, 9)
        TableLayoutPanel23.Controls.Add(PE180, 6, 10)
        TableLayoutPanel23.Controls.Add(PE134, 10, 8)
        TableLayoutPanel23.Controls.Add(PE159, 10, 9)
        TableLayoutPanel23.Controls.Add(PE158, 9, 9)
        TableLayoutPanel23.Controls.Add(PE184, 10, 10)
        TableLayoutPanel23.Controls.Add(PE183, 9, 10)
        TableLayoutPanel23.Controls.Add(PE156, 7, 9)
        TableLayoutPanel23.Controls.Add(PE157, 8, 9)
        TableLayoutPanel23.Controls.Add(PE181, 7, 10)
        TableLayoutPanel23.Controls.Add(PE182, 8, 10)
        TableLayoutPanel23.Controls.Add(PE013, 14, 3)
        TableLayoutPanel23.Controls.Add(PE014, 15, 3)
        TableLayoutPanel23.Controls.Add(PE015, 16, 3)
        TableLayoutPanel23.Controls.Add(PE016, 17, 3)
        TableLayoutPanel23.Controls.Add(PE204, 5, 11)
        TableLayoutPanel23.Controls.Add(PE229, 5, 12)
        TableLayoutPanel23.Controls.Add(PE254, 5, 13)
        TableLayoutPanel23.Controls.Add(PE205, 6, 11)
        TableLayoutPanel23.Controls.Add(PE230, 6, 12)
        TableLayoutPanel23.Controls.Add(PE255, 6, 13)
        TableLayoutPanel23.Controls.Add(PE256, 7, 13)
        TableLayoutPanel23.Controls.Add(PE257, 8, 13)
        TableLayoutPanel23.Controls.Add(PE258, 9, 13)
        TableLayoutPanel23.Controls.Add(PE259, 10, 13)
        TableLayoutPanel23.Controls.Add(PE017, 18, 3)
        TableLayoutPanel23.Controls.Add(PE042, 18, 4)
        TableLayoutPanel23.Controls.Add(PE067, 18, 5)
        TableLayoutPanel23.Controls.Add(PE092, 18, 6)
        TableLayoutPanel23.Controls.Add(PE117, 18, 7)
        TableLayoutPanel23.Controls.Add(PE142, 18, 8)
        TableLayoutPanel23.Controls.Add(PE167, 18, 9)
        TableLayoutPanel23.Controls.Add(PE192, 18, 10)
        TableLayoutPanel23.Controls.Add(PE217, 18, 11)
        TableLayoutPanel23.Controls.Add(PE242, 18, 12)
        TableLayoutPanel23.Controls.Add(PE267, 18, 13)
        TableLayoutPanel23.Controls.Add(PE266, 17, 13)
        TableLayoutPanel23.Controls.Add(PE265, 16, 13)
        TableLayoutPanel23.Controls.Add(PE263, 14, 13)
        TableLayoutPanel23.Controls.Add(PE262, 13, 13)
        TableLayoutPanel23.Controls.Add(PE260, 11, 13)
        TableLayoutPanel23.Controls.Add(PE206, 7, 11)
        TableLayoutPanel23.Controls.Add(PE231, 7, 12)
        TableLayoutPanel23.Controls.Add(PE232, 8, 12)
        TableLayoutPanel23.Controls.Add(PE207, 8, 11)
        TableLayoutPanel23.Controls.Add(PE208, 9, 11)
        TableLayoutPanel23.Controls.Add(PE233, 9, 12)
        TableLayoutPanel23.Controls.Add(PE101, 2, 7)
        TableLayoutPanel23.Controls.Add(PE102, 3, 7)
        TableLayoutPanel23.Controls.Add(PE209, 10, 11)
        TableLayoutPanel23.Controls.Add(PE234, 10, 12)
        TableLayoutPanel23.Controls.Add(PE126, 2, 8)
        TableLayoutPanel23.Controls.Add(PE151, 2, 9)
        TableLayoutPanel23.Controls.Add(PE176, 2, 10)
        TableLayoutPanel23.Controls.Add(PE201, 2, 11)
        TableLayoutPanel23.Controls.Add(PE226, 2, 12)
        TableLayoutPanel23.Controls.Add(PE251, 2, 13)
        TableLayoutPanel23.Controls.Add(PE252, 3, 13)
        TableLayoutPanel23.Controls.Add(PE253, 4, 13)
        TableLayoutPanel23.Controls.Add(PE227, 3, 12)
        TableLayoutPanel23.Controls.Add(PE228, 4, 12)
        TableLayoutPanel23.Controls.Add(PE202, 3, 11)
        TableLayoutPanel23.Controls.Add(PE203, 4, 11)
        TableLayoutPanel23.Controls.Add(PE177, 3, 10)
        TableLayoutPanel23.Controls.Add(PE178, 4, 10)
        TableLayoutPanel23.Controls.Add(PE152, 3, 9)
        TableLayoutPanel23.Controls.Add(PE153, 4, 9)
        TableLayoutPanel23.Controls.Add(PE127, 3, 8)
        TableLayoutPanel23.Controls.Add(PE103, 4, 7)
        TableLayoutPanel23.Controls.Add(PE128, 4, 8)
        TableLayoutPanel23.Controls.Add(PE035, 11, 4)
        TableLayoutPanel23.Controls.Add(PE037, 13, 4)
        TableLayoutPanel23.Controls.Add(PE038, 14, 4)
        TableLayoutPanel23.Controls.Add(PE039, 15, 4)
        TableLayoutPanel23.Controls.Add(PE040, 16, 4)
        TableLayoutPanel23.Controls.Add(PE041, 17, 4)
        TableLayoutPanel23.Controls.Add(PE066, 17, 5)
        TableLayoutPanel23.Controls.Add(PE091, 17, 6)
        TableLayoutPanel23.Controls.Add(PE116, 17, 7)
        TableLayoutPanel23.Controls.Add(PE141, 17, 8)
        TableLayoutPanel23.Controls.Add(PE166, 17, 9)
        TableLayoutPanel23.Controls.Add(PE191, 17, 10)
        TableLayoutPanel23.Controls.Add(PE216, 17, 11)
        TableLayoutPanel23.Controls.Add(PE241, 17, 12)
        TableLayoutPanel23.Controls.Add(PE235, 11, 12)
        TableLayoutPanel23.Controls.Add(PE237, 13, 12)
        TableLayoutPanel23.Controls.Add(PE238, 14, 12)
        TableLayoutPanel23.Controls.Add(PE239, 15, 12)
        TableLayoutPanel23.Controls.Add(PE240, 16, 12)
        TableLayoutPanel23.Controls.Add(PE063, 14, 5)
        TableLayoutPanel23.Controls.Add(PE060, 11, 5)
        TableLayoutPanel23.Controls.Add(PE062, 13, 5)
        TableLayoutPanel23.Controls.Add(PE064, 15, 5)
        TableLayoutPanel23.Controls.Add(PE065, 16, 5)
        TableLayoutPanel23.Controls.Add(PE090, 16, 6)
        TableLayoutPanel23.Controls.Add(PE089, 15, 6)
        TableLayoutPanel23.Controls.Add(PE210, 11, 11)
        TableLayoutPanel23.Controls.Add(PE212, 13, 11)
        TableLayoutPanel23.Controls.Add(PE213, 14, 11)
        TableLayoutPanel23.Controls.Add(PE214, 15, 11)
        TableLayoutPanel23.Controls.Add(PE215, 16, 11)
        TableLayoutPanel23.Controls.Add(PE185, 11, 10)
        TableLayoutPanel23.Controls.Add(PE187, 13, 10)
        TableLayoutPanel23.Controls.Add(PE188, 14, 10)
        TableLayoutPanel23.Controls.Add(PE085, 11, 6)
        TableLayoutPanel23.Controls.Add(PE087, 13, 6)
        TableLayoutPanel23.Controls.Add(PE088, 14, 6)
        TableLayoutPanel23.Controls.Add(PE115, 16, 7)
        TableLayoutPanel23.Controls.Add(PE189, 15, 10)
        TableLayoutPanel23.Controls.Add(PE190, 16, 10)
        TableLayoutPanel23.Controls.Add(PE140, 16, 8)
        TableLayoutPanel23.Controls.Add(PE165, 16, 9)
        TableLayoutPanel23.Controls.Add(PE112, 13, 7)
        TableLayoutPanel23.Controls.Add(PE137, 13, 8)
        TableLayoutPanel23.Controls.Add(PE162, 13, 9)
        TableLayoutPanel23.Controls.Add(PE110, 11, 7)
        TableLayoutPanel23.Controls.Add(PE135, 11, 8)
        TableLayoutPanel23.Controls.Add(PE160, 11, 9)
        TableLayoutPanel23.Controls.Add(PE113, 14, 7)
        TableLayoutPanel23.Controls.Add(PE114, 15, 7)
        TableLayoutPanel23.Controls.Add(PE138, 14, 8)
        TableLayoutPanel23.Controls.Add(PE163, 14, 9)
        TableLayoutPanel23.Controls.Add(PE139, 15, 8)
        TableLayoutPanel23.Controls.Add(PE164, 15, 9)
        TableLayoutPanel23.Controls.Add(PE025, 26, 3)
        TableLayoutPanel23.Controls.Add(PE050, 26, 4)
        TableLayoutPanel23.Controls.Add(PE075, 26, 5)
        TableLayoutPanel23.Controls.Add(PE100, 26, 6)
        TableLayoutPanel23.Controls.Add(PE125, 26, 7)
        TableLayoutPanel23.Controls.Add(PE150, 26, 8)
        TableLayoutPanel23.Controls.Add(PE175, 26, 9)
        TableLayoutPanel23.Controls.Add(PE200, 26, 10)
        TableLayoutPanel23.Controls.Add(PE225, 26, 11)
        TableLayoutPanel23.Controls.Add(PE250, 26, 12)
        TableLayoutPanel23.Controls.Add(PE275, 26, 13)
        TableLayoutPanel23.Controls.Add(PE268, 19, 13)
        TableLayoutPanel23.Controls.Add(PE269, 20, 13)
        TableLayoutPanel23.Controls.Add(PE270, 21, 13)
        TableLayoutPanel23.Controls.Add(PE271, 22, 13)
        TableLayoutPanel23.Controls.Add(PE272, 23, 13)
        TableLayoutPanel23.Controls.Add(PE273, 24, 13)
        TableLayoutPanel23.Controls.Add(PE274, 25, 13)
        TableLayoutPanel23.Controls.Add(PE018, 19, 3)
        TableLayoutPanel23.Controls.Add(PE019, 20, 3)
        TableLayoutPanel23.Controls.Add(PE020, 21, 3)
        TableLayoutPanel23.Controls.Add(PE021, 22, 3)
        TableLayoutPanel23.Controls.Add(PE022, 23, 3)
        TableLayoutPanel23.Controls.Add(PE024, 25, 3)
        TableLayoutPanel23.Controls.Add(PE049, 25, 4)
        TableLayoutPanel23.Controls.Add(PE074, 25, 5)
        TableLayoutPanel23.Controls.Add(PE099, 25, 6)
        TableLayoutPanel23.Controls.Add(PE124, 25, 7)
        TableLayoutPanel23.Controls.Add(PE149, 25, 8)
        TableLayoutPanel23.Controls.Add(PE174, 25, 9)
        TableLayoutPanel23.Controls.Add(PE199, 25, 10)
        TableLayoutPanel23.Controls.Add(PE224, 25, 11)
        TableLayoutPanel23.Controls.Add(PE249, 25, 12)
        TableLayoutPanel23.Controls.Add(PE043, 19, 4)
        TableLayoutPanel23.Controls.Add(PE045, 21, 4)
        TableLayoutPanel23.Controls.Add(PE044, 20, 4)
        TableLayoutPanel23.Controls.Add(PE023, 24, 3)
        TableLayoutPanel23.Controls.Add(PE046, 22, 4)
        TableLayoutPanel23.Controls.Add(PE047, 23, 4)
        TableLayoutPanel23.Controls.Add(PE048, 24, 4)
        TableLayoutPanel23.Controls.Add(PE073, 24, 5)
        TableLayoutPanel23.Controls.Add(PE098, 24, 6)
        TableLayoutPanel23.Controls.Add(PE123, 24, 7)
        TableLayoutPanel23.Controls.Add(PE148, 24, 8)
        TableLayoutPanel23.Controls.Add(PE173, 24, 9)
        TableLayoutPanel23.Controls.Add(PE198, 24, 10)
        TableLayoutPanel23.Controls.Add(PE223, 24, 11)
        TableLayoutPanel23.Controls.Add(PE248, 24, 12)
        TableLayoutPanel23.Controls.Add(PE068, 19, 5)
        TableLayoutPanel23.Controls.Add(PE069, 20, 5)
        TableLayoutPanel23.Controls.Add(PE070, 21, 5)
        TableLayoutPanel23.Controls.Add(PE071, 22, 5)
        TableLayoutPanel23.Controls.Add(PE072, 23, 5)
        TableLayoutPanel23.Controls.Add(PE097, 23, 6)
        TableLayoutPanel23.Controls.Add(PE093, 19, 6)
        TableLayoutPanel23.Controls.Add(PE094, 20, 6)
        TableLayoutPanel23.Controls.Add(PE095, 21, 6)
        TableLayoutPanel23.Controls.Add(PE096, 22, 6)
        TableLayoutPanel23.Controls.Add(PE243, 19, 12)
        TableLayoutPanel23.Controls.Add(PE218, 19, 11)
        TableLayoutPanel23.Controls.Add(PE219, 20, 11)
        TableLayoutPanel23.Controls.Add(PE244, 20, 12)
        TableLayoutPanel23.Controls.Add(PE220, 21, 11)
        TableLayoutPanel23.Controls.Add(PE245, 21, 12)
        TableLayoutPanel23.Controls.Add(PE221, 22, 11)
        TableLayoutPanel23.Controls.Add(PE246, 22, 12)
        TableLayoutPanel23.Controls.Add(PE222, 23, 11)
        TableLayoutPanel23.Controls.Add(PE247, 23, 12)
        TableLayoutPanel23.Controls.Add(PE122, 23, 7)
        TableLayoutPanel23.Controls.Add(PE147, 23, 8)
        TableLayoutPanel23.Controls.Add(PE172, 23, 9)
        TableLayoutPanel23.Controls.Add(PE197, 23, 10)
        TableLayoutPanel23.Controls.Add(PE193, 19, 10)
        TableLayoutPanel23.Controls.Add(PE194, 20, 10)
        TableLayoutPanel23.Controls.Add(PE195, 21, 10)
        TableLayoutPanel23.Controls.Add(PE196, 22, 10)
        TableLayoutPanel23.Controls.Add(PE118, 19, 7)
        TableLayoutPanel23.Controls.Add(PE143, 19, 8)
        TableLayoutPanel23.Controls.Add(PE168, 19, 9)
        TableLayoutPanel23.Controls.Add(PE121, 22, 7)
        TableLayoutPanel23.Controls.Add(PE146, 22, 8)
        TableLayoutPanel23.Controls.Add(PE171, 22, 9)
        TableLayoutPanel23.Controls.Add(PE169, 20, 9)
        TableLayoutPanel23.Controls.Add(PE170, 21, 9)
        TableLayoutPanel23.Controls.Add(PE120, 21, 7)
        TableLayoutPanel23.Controls.Add(PE145, 21, 8)
        TableLayoutPanel23.Controls.Add(PE119, 20, 7)
        TableLayoutPanel23.Controls.Add(PE144, 20, 8)
        TableLayoutPanel23.Controls.Add(PE264, 15, 13)
        TableLayoutPanel23.Controls.Add(PE036, 12, 4)
        TableLayoutPanel23.Controls.Add(PE061, 12, 5)
        TableLayoutPanel23.Controls.Add(PE086, 12, 6)
        TableLayoutPanel23.Controls.Add(PE111, 12, 7)
        TableLayoutPanel23.Controls.Add(PE136, 12, 8)
        TableLayoutPanel23.Controls.Add(PE161, 12, 9)
        TableLayoutPanel23.Controls.Add(PE186, 12, 10)
        TableLayoutPanel23.Controls.Add(PE211, 12, 11)
        TableLayoutPanel23.Controls.Add(PE236, 12, 12)

    End Sub

End Class
