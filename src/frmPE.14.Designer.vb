Imports QuabeTec.RotatedLabel_Ixnenex
Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()

        Me.RotatedLabel_Ixnenex23.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex23.Location = New System.Drawing.Point(646, 2)
        Me.RotatedLabel_Ixnenex23.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex23.Name = "RotatedLabel_Ixnenex23"
        Me.RotatedLabel_Ixnenex23.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex23.Size = New System.Drawing.Size(343, 31)
        Me.RotatedLabel_Ixnenex23.TabIndex = 3298
        '
        'RotatedLabel_Ixnenex7
        '
        Me.RotatedLabel_Ixnenex7.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex7.Caption = "Not Found"
        Me.RotatedLabel_Ixnenex7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex7.Image = Nothing
        Me.RotatedLabel_Ixnenex7.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex7.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex7.Location = New System.Drawing.Point(922, 35)
        Me.RotatedLabel_Ixnenex7.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex7.Name = "RotatedLabel_Ixnenex7"
        Me.RotatedLabel_Ixnenex7.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex7, 2)
        Me.RotatedLabel_Ixnenex7.Size = New System.Drawing.Size(67, 214)
        Me.RotatedLabel_Ixnenex7.TabIndex = 3282
        '
        'RotatedLabel_Ixnenex24
        '
        Me.RotatedLabel_Ixnenex24.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.RotatedLabel_Ixnenex24.Caption = "3"
        Me.RotatedLabel_Ixnenex24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex24.Image = Nothing
        Me.RotatedLabel_Ixnenex24.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex24.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex24.Location = New System.Drawing.Point(1405, 160)
        Me.RotatedLabel_Ixnenex24.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex24.Name = "RotatedLabel_Ixnenex24"
        Me.RotatedLabel_Ixnenex24.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex24.Size = New System.Drawing.Size(67, 89)
        Me.RotatedLabel_Ixnenex24.TabIndex = 3299
        '
        'RotatedLabel_Ixnenex8
        '
        Me.RotatedLabel_Ixnenex8.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex8.Caption = "Drug side effects"
        Me.RotatedLabel_Ixnenex8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex8.Image = Nothing
        Me.RotatedLabel_Ixnenex8.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex8.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex8.Location = New System.Drawing.Point(991, 35)
        Me.RotatedLabel_Ixnenex8.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex8.Name = "RotatedLabel_Ixnenex8"
        Me.RotatedLabel_Ixnenex8.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex8, 2)
        Me.RotatedLabel_Ixnenex8.Size = New System.Drawing.Size(67, 214)
        Me.RotatedLabel_Ixnenex8.TabIndex = 3283
        '
        'RotatedLabel_Ixnenex13
        '
        Me.RotatedLabel_Ixnenex13.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex13.Caption = "Distance/Lack of Transport"
        Me.RotatedLabel_Ixnenex13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex13.Image = Nothing
        Me.RotatedLabel_Ixnenex13.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex13.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex13.Location = New System.Drawing.Point(1060, 35)
        Me.RotatedLabel_Ixnenex13.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex13.Name = "RotatedLabel_Ixnenex13"
        Me.RotatedLabel_Ixnenex13.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex13, 2)
        Me.RotatedLabel_Ixnenex13.Size = New System.Drawing.Size(67, 214)
        Me.RotatedLabel_Ixnenex13.TabIndex = 3288
        '
        'RotatedLabel_Ixnenex14
        '
        Me.RotatedLabel_Ixnenex14.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex14.Caption = "Transferred to other clinic"
        Me.RotatedLabel_Ixnenex14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex14.Image = Nothing
        Me.RotatedLabel_Ixnenex14.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex14.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex14.Location = New System.Drawing.Point(1129, 35)
        Me.RotatedLabel_Ixnenex14.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex14.Name = "RotatedLabel_Ixnenex14"
        Me.RotatedLabel_Ixnenex14.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex14, 2)
        Me.RotatedLabel_Ixnenex14.Size = New System.Drawing.Size(67, 214)
        Me.RotatedLabel_Ixnenex14.TabIndex = 3289
        '
        'RotatedLabel_Ixnenex15
        '
        Me.RotatedLabel_Ixnenex15.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex15.Caption = "Alternative Treatment"
        Me.RotatedLabel_Ixnenex15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex15.Image = Nothing
        Me.RotatedLabel_Ixnenex15.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex15.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex15.Location = New System.Drawing.Point(1198, 35)
        Me.RotatedLabel_Ixnenex15.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex15.Name = "RotatedLabel_Ixnenex15"
        Me.RotatedLabel_Ixnenex15.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex15, 2)
        Me.RotatedLabel_Ixnenex15.Size = New System.Drawing.Size(67, 214)
        Me.RotatedLabel_Ixnenex15.TabIndex = 3290
        '
        'RotatedLabel_Ixnenex25
        '
        Me.RotatedLabel_Ixnenex25.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex25.BackColor = System.Drawing.SystemColors.Control
        Me.RotatedLabel_Ixnenex25.Caption = "Tracing Result"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex25, 4)
        Me.RotatedLabel_Ixnenex25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex25.Image = Nothing
        Me.RotatedLabel_Ixnenex25.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex25.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex25.Location = New System.Drawing.Point(1612, 2)
        Me.RotatedLabel_Ixnenex25.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex25.Name = "RotatedLabel_Ixnenex25"
        Me.RotatedLabel_Ixnenex25.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex25.Size = New System.Drawing.Size(274, 31)
        Me.RotatedLabel_Ixnenex25.TabIndex = 3300
        '
        'RotatedLabel_Ixnenex16
        '
        Me.RotatedLabel_Ixnenex16.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex16.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex16.Image = Nothing
        Me.RotatedLabel_Ixnenex16.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex16.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex16.Location = New System.Drawing.Point(1617, 165)
        Me.RotatedLabel_Ixnenex16.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex16.Name = "RotatedLabel_Ixnenex16"
        Me.RotatedLabel_Ixnenex16.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex16.Size = New System.Drawing.Size(57, 79)
        Me.RotatedLabel_Ixnenex16.TabIndex = 3291
        '
        'RotatedLabel_Ixnenex28
        '
        Me.RotatedLabel_Ixnenex28.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.RotatedLabel_Ixnenex28.Caption = "1"
        Me.RotatedLabel_Ixnenex28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex28.Image = Nothing
        Me.RotatedLabel_Ixnenex28.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex28.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex28.Location = New System.Drawing.Point(1267, 160)
        Me.RotatedLabel_Ixnenex28.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex28.Name = "RotatedLabel_Ixnenex28"
        Me.RotatedLabel_Ixnenex28.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex28.Size = New System.Drawing.Size(67, 89)
        Me.RotatedLabel_Ixnenex28.TabIndex = 3303
        '
        'RotatedLabel_Ixnenex29
        '
        Me.RotatedLabel_Ixnenex29.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.RotatedLabel_Ixnenex29.Caption = "2"
        Me.RotatedLabel_Ixnenex29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex29.Image = Nothing
        Me.RotatedLabel_Ixnenex29.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex29.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex29.Location = New System.Drawing.Point(1336, 160)
        Me.RotatedLabel_Ixnenex29.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex29.Name = "RotatedLabel_Ixnenex29"
        Me.RotatedLabel_Ixnenex29.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex29.Size = New System.Drawing.Size(67, 89)
        Me.RotatedLabel_Ixnenex29.TabIndex = 3304
        '
        'RotatedLabel_Ixnenex30
        '
        Me.RotatedLabel_Ixnenex30.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.RotatedLabel_Ixnenex30.Caption = "4"
        Me.RotatedLabel_Ixnenex30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex30.Image = Nothing
        Me.RotatedLabel_Ixnenex30.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex30.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex30.Location = New System.Drawing.Point(1474, 160)
        Me.RotatedLabel_Ixnenex30.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex30.Name = "RotatedLabel_Ixnenex30"
        Me.RotatedLabel_Ixnenex30.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex30.Size = New System.Drawing.Size(67, 89)
        Me.RotatedLabel_Ixnenex30.TabIndex = 3305
        '
        'RotatedLabel_Ixnenex31
        '
        Me.RotatedLabel_Ixnenex31.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex31.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.RotatedLabel_Ixnenex31.Caption = "5"
        Me.RotatedLabel_Ixnenex31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex31.Image = Nothing
        Me.RotatedLabel_Ixnenex31.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex31.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex31.Location = New System.Drawing.Point(1543, 160)
        Me.RotatedLabel_Ixnenex31.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex31.Name = "RotatedLabel_Ixnenex31"
        Me.RotatedLabel_Ixnenex31.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex31.Size = New System.Drawing.Size(67, 89)
        Me.RotatedLabel_Ixnenex31.TabIndex = 3306
        '
        'RotatedLabel_Ixnenex33
        '
        Me.RotatedLabel_Ixnenex33.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex33.Caption = "Number of patients willing to return to CTC"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex33, 2)
        Me.RotatedLabel_Ixnenex33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex33.Image = Nothing
        Me.RotatedLabel_Ixnenex33.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex33.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex33.Location = New System.Drawing.Point(1612, 35)
        Me.RotatedLabel_Ixnenex33.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex33.Name = "RotatedLabel_Ixnenex33"
        Me.RotatedLabel_Ixnenex33.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex33.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex33.TabIndex = 3308
        '
        'RotatedLabel_Ixnenex34
        '
        Me.RotatedLabel_Ixnenex34.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex34.Caption = "Number of patients back for CTC services"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex34, 2)
        Me.RotatedLabel_Ixnenex34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex34.Image = Nothing
        Me.RotatedLabel_Ixnenex34.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex34.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex34.Location = New System.Drawing.Point(1750, 35)
        Me.RotatedLabel_Ixnenex34.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex34.Name = "RotatedLabel_Ixnenex34"
        Me.RotatedLabel_Ixnenex34.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex34.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex34.TabIndex = 3309
        '
        'RotatedLabel_Ixnenex32
        '
        Me.RotatedLabel_Ixnenex32.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex32.Caption = "ART"
        Me.RotatedLabel_Ixnenex32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex32.Image = Nothing
        Me.RotatedLabel_Ixnenex32.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex32.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex32.Location = New System.Drawing.Point(1686, 165)
        Me.RotatedLabel_Ixnenex32.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex32.Name = "RotatedLabel_Ixnenex32"
        Me.RotatedLabel_Ixnenex32.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex32.Size = New System.Drawing.Size(57, 79)
        Me.RotatedLabel_Ixnenex32.TabIndex = 3310
        '
        'RotatedLabel_Ixnenex35
        '
        Me.RotatedLabel_Ixnenex35.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex35.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex35.Image = Nothing
        Me.RotatedLabel_Ixnenex35.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex35.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex35.Location = New System.Drawing.Point(1755, 165)
        Me.RotatedLabel_Ixnenex35.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex35.Name = "RotatedLabel_Ixnenex35"
        Me.RotatedLabel_Ixnenex35.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex35.Size = New System.Drawing.Size(57, 79)
        Me.RotatedLabel_Ixnenex35.TabIndex = 3311
        '
        'RotatedLabel_Ixnenex36
        '
        Me.RotatedLabel_Ixnenex36.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex36.Caption = "ART"
        Me.RotatedLabel_Ixnenex36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex36.Image = Nothing
        Me.RotatedLabel_Ixnenex36.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex36.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex36.Location = New System.Drawing.Point(1824, 165)
        Me.RotatedLabel_Ixnenex36.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex36.Name = "RotatedLabel_Ixnenex36"
        Me.RotatedLabel_Ixnenex36.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex36.Size = New System.Drawing.Size(57, 79)
        Me.RotatedLabel_Ixnenex36.TabIndex = 3312
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmdPrint)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.txtFacilityID)
        Me.Panel2.Controls.Add(Me.ComboFacility)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1458, 102)
        Me.Panel2.TabIndex = 171
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(1329, 40)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 46)
        Me.cmdPrint.TabIndex = 173
        Me.cmdPrint.Text = "Print form"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(708, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(213, 96)
        Me.GroupBox2.TabIndex = 160
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan-Mar", "Apr-Jun", "Jul-Sep", "Oct-Dec"})
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(112, 26)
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
        Me.ComboYear.Size = New System.Drawing.Size(113, 26)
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
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Month"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(623, 43)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 163
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(388, 36)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 157
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 86)
        Me.GroupBox3.TabIndex = 159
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
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 54)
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
        Me.ComboRegion.Location = New System.Drawing.Point(87, 20)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 58)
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
        Me.Label2.Location = New System.Drawing.Point(16, 20)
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
        Me.Label5.Location = New System.Drawing.Point(324, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 18)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Facility"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'frmPE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1288, 481)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPE"
        Me.Text = "frmPE"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TX_ML.ResumeLayout(False)
        Me.TX_ML.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.NewPE.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.OldPE.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
