Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    Friend WithEvents MLT1N_19 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_19 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_24 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_19 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_23 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_18 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_23 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_18 As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents F5to9N_18 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_18 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_23 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_23 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_18 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_23 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_23 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_23 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_18 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_23 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_18 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_23 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_18 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_22 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_18 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_22 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_23 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_211 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_18 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_21 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_211 As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents PregN_210 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_210 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_23 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_211 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_18 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_18 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_210 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_211 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_22 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_21 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_211 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_210 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_15 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_21 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_211 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_15 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_210 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_22 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_211 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_22 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_22 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_210 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_211 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_15 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_14 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_211 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_210 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_13 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_22 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_211 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_22 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_210 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_11 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_211 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_15 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_15 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_210 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_211 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_15 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_21 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents MLT1N_210 As System.Windows.Forms.TextBox
    Friend WithEvents F1to4N_22 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_21 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_21 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TotalMN_210 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_21 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_21 As System.Windows.Forms.TextBox
    Friend WithEvents M50Plus_15 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_15 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_210 As System.Windows.Forms.TextBox
    Friend WithEvents M1to4N_15 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_21 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents MLT1N_15 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_21 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_22 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_15 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_14 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_21 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_14 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_14 As System.Windows.Forms.TextBox
    Friend WithEvents FLT1N_14 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_22 As System.Windows.Forms.TextBox
    Friend WithEvents TotalFN_14 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_14 As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents MLT1N_14 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents BFeedN_22 As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents TotalMN_22 As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents TotalN_14 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_13 As System.Windows.Forms.TextBox
    Friend WithEvents F5to9N_13 As System.Windows.Forms.TextBox
    Friend WithEvents M5to9N_13 As System.Windows.Forms.TextBox
    Friend WithEvents MLT1N_13 As System.Windows.Forms.TextBox
    Friend WithEvents TotalMN_13 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_13 As System.Windows.Forms.TextBox
    Friend WithEvents PregN_12 As System.Windows.Forms.TextBox
    Friend WithEvents F50Plus_12 As System.Windows.Forms.TextBox
    Friend WithEvents TotalN_12 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.MLT1N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_19.Location = New System.Drawing.Point(427, 467)
        Me.TotalMN_19.Name = "TotalMN_19"
        Me.TotalMN_19.ReadOnly = True
        Me.TotalMN_19.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_19.TabIndex = 6119
        Me.TotalMN_19.TabStop = False
        Me.TotalMN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_24.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_24.Location = New System.Drawing.Point(375, 878)
        Me.TotalN_24.Name = "TotalN_24"
        Me.TotalN_24.ReadOnly = True
        Me.TotalN_24.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_24.TabIndex = 6210
        Me.TotalN_24.TabStop = False
        Me.TotalN_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_19.Location = New System.Drawing.Point(375, 467)
        Me.TotalN_19.Name = "TotalN_19"
        Me.TotalN_19.ReadOnly = True
        Me.TotalN_19.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_19.TabIndex = 6118
        Me.TotalN_19.TabStop = False
        Me.TotalN_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.F50Plus_23.Location = New System.Drawing.Point(1311, 755)
        Me.F50Plus_23.Name = "F50Plus_23"
        Me.F50Plus_23.ReadOnly = True
        Me.F50Plus_23.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_23.TabIndex = 6181
        Me.F50Plus_23.TabStop = False
        Me.F50Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_18.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_18.Location = New System.Drawing.Point(1363, 426)
        Me.PregN_18.Name = "PregN_18"
        Me.PregN_18.Size = New System.Drawing.Size(44, 22)
        Me.PregN_18.TabIndex = 7136
        Me.PregN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.F5to9N_23.Location = New System.Drawing.Point(1051, 755)
        Me.F5to9N_23.Name = "F5to9N_23"
        Me.F5to9N_23.ReadOnly = True
        Me.F5to9N_23.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_23.TabIndex = 6180
        Me.F5to9N_23.TabStop = False
        Me.F5to9N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_18.Location = New System.Drawing.Point(1311, 426)
        Me.F50Plus_18.Name = "F50Plus_18"
        Me.F50Plus_18.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_18.TabIndex = 7135
        Me.F50Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label136.Location = New System.Drawing.Point(1, 910)
        Me.Label136.Margin = New System.Windows.Forms.Padding(0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(370, 40)
        Me.Label136.TabIndex = 134
        Me.Label136.Text = "2.5 Number of persons who are on 2nd line regimen during the reporting period (subset of total)"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label137.Location = New System.Drawing.Point(1, 869)
        Me.Label137.Margin = New System.Windows.Forms.Padding(0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(370, 40)
        Me.Label137.TabIndex = 109
        Me.Label137.Text = "2.4 Number of persons who are on 1st line regimen during the reporting period (subset of total)"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label146.Location = New System.Drawing.Point(1, 951)
        Me.Label146.Margin = New System.Windows.Forms.Padding(0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(370, 40)
        Me.Label146.TabIndex = 137
        Me.Label146.Text = "2.8 Current number of persons on ART at the end of the quarter  (total of 1st line, 2nd line, other and unrecorded regimen)"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.F5to9N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_18.Location = New System.Drawing.Point(1051, 426)
        Me.F5to9N_18.Name = "F5to9N_18"
        Me.F5to9N_18.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_18.TabIndex = 7130
        Me.F5to9N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_18.Location = New System.Drawing.Point(999, 426)
        Me.F1to4N_18.Name = "F1to4N_18"
        Me.F1to4N_18.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_18.TabIndex = 7129
        Me.F1to4N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.M5to9N_23.Location = New System.Drawing.Point(583, 755)
        Me.M5to9N_23.Name = "M5to9N_23"
        Me.M5to9N_23.ReadOnly = True
        Me.M5to9N_23.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_23.TabIndex = 6175
        Me.M5to9N_23.TabStop = False
        Me.M5to9N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.M50Plus_23.Location = New System.Drawing.Point(843, 755)
        Me.M50Plus_23.Name = "M50Plus_23"
        Me.M50Plus_23.ReadOnly = True
        Me.M50Plus_23.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_23.TabIndex = 6176
        Me.M50Plus_23.TabStop = False
        Me.M50Plus_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_18.Location = New System.Drawing.Point(947, 426)
        Me.FLT1N_18.Name = "FLT1N_18"
        Me.FLT1N_18.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_18.TabIndex = 7128
        Me.FLT1N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.MLT1N_23.Location = New System.Drawing.Point(479, 755)
        Me.MLT1N_23.Name = "MLT1N_23"
        Me.MLT1N_23.ReadOnly = True
        Me.MLT1N_23.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_23.TabIndex = 6173
        Me.MLT1N_23.TabStop = False
        Me.MLT1N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.FLT1N_23.Location = New System.Drawing.Point(947, 755)
        Me.FLT1N_23.Name = "FLT1N_23"
        Me.FLT1N_23.ReadOnly = True
        Me.FLT1N_23.Size = New System.Drawing.Size(45, 22)
        Me.FLT1N_23.TabIndex = 6178
        Me.FLT1N_23.TabStop = False
        Me.FLT1N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_23.Location = New System.Drawing.Point(895, 755)
        Me.TotalFN_23.Name = "TotalFN_23"
        Me.TotalFN_23.ReadOnly = True
        Me.TotalFN_23.Size = New System.Drawing.Size(45, 22)
        Me.TotalFN_23.TabIndex = 6177
        Me.TotalFN_23.TabStop = False
        Me.TotalFN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_18.Location = New System.Drawing.Point(895, 426)
        Me.TotalFN_18.Name = "TotalFN_18"
        Me.TotalFN_18.ReadOnly = True
        Me.TotalFN_18.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_18.TabIndex = 6111
        Me.TotalFN_18.TabStop = False
        Me.TotalFN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_23.Location = New System.Drawing.Point(427, 755)
        Me.TotalMN_23.Name = "TotalMN_23"
        Me.TotalMN_23.ReadOnly = True
        Me.TotalMN_23.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_23.TabIndex = 6172
        Me.TotalMN_23.TabStop = False
        Me.TotalMN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_18.Location = New System.Drawing.Point(843, 426)
        Me.M50Plus_18.Name = "M50Plus_18"
        Me.M50Plus_18.Size = New System.Drawing.Size(44, 22)
        Me.M50Plus_18.TabIndex = 7127
        Me.M50Plus_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_23.Location = New System.Drawing.Point(375, 755)
        Me.TotalN_23.Name = "TotalN_23"
        Me.TotalN_23.ReadOnly = True
        Me.TotalN_23.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_23.TabIndex = 6171
        Me.TotalN_23.TabStop = False
        Me.TotalN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_18.Location = New System.Drawing.Point(583, 426)
        Me.M5to9N_18.Name = "M5to9N_18"
        Me.M5to9N_18.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_18.TabIndex = 7122
        Me.M5to9N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_22.Location = New System.Drawing.Point(1363, 714)
        Me.PregN_22.Name = "PregN_22"
        Me.PregN_22.Size = New System.Drawing.Size(44, 22)
        Me.PregN_22.TabIndex = 7206
        Me.PregN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_18.Location = New System.Drawing.Point(531, 426)
        Me.M1to4N_18.Name = "M1to4N_18"
        Me.M1to4N_18.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_18.TabIndex = 7121
        Me.M1to4N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_22.Location = New System.Drawing.Point(1311, 714)
        Me.F50Plus_22.Name = "F50Plus_22"
        Me.F50Plus_22.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_22.TabIndex = 7205
        Me.F50Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.PregN_23.Location = New System.Drawing.Point(1363, 755)
        Me.PregN_23.Name = "PregN_23"
        Me.PregN_23.ReadOnly = True
        Me.PregN_23.Size = New System.Drawing.Size(44, 22)
        Me.PregN_23.TabIndex = 6182
        Me.PregN_23.TabStop = False
        Me.PregN_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_211.Location = New System.Drawing.Point(1363, 837)
        Me.PregN_211.Name = "PregN_211"
        Me.PregN_211.Size = New System.Drawing.Size(44, 22)
        Me.PregN_211.TabIndex = 7242
        Me.PregN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_18.Location = New System.Drawing.Point(479, 426)
        Me.MLT1N_18.Name = "MLT1N_18"
        Me.MLT1N_18.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_18.TabIndex = 7120
        Me.MLT1N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_21.Location = New System.Drawing.Point(1311, 673)
        Me.F50Plus_21.Name = "F50Plus_21"
        Me.F50Plus_21.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_21.TabIndex = 7187
        Me.F50Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_211.Location = New System.Drawing.Point(1311, 837)
        Me.F50Plus_211.Name = "F50Plus_211"
        Me.F50Plus_211.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_211.TabIndex = 7241
        Me.F50Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label147.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label147.Location = New System.Drawing.Point(1, 746)
        Me.Label147.Margin = New System.Windows.Forms.Padding(0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(370, 40)
        Me.Label147.TabIndex = 5
        Me.Label147.Text = "2.3 Cummulative number of persons ever started on ART at this facility at the end of the reporting quarter"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PregN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_210.BackColor = System.Drawing.SystemColors.Window
        Me.PregN_210.Location = New System.Drawing.Point(1363, 796)
        Me.PregN_210.Name = "PregN_210"
        Me.PregN_210.Size = New System.Drawing.Size(44, 22)
        Me.PregN_210.TabIndex = 7224
        Me.PregN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_210.Location = New System.Drawing.Point(1311, 796)
        Me.F50Plus_210.Name = "F50Plus_210"
        Me.F50Plus_210.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_210.TabIndex = 7223
        Me.F50Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.M1to4N_23.Location = New System.Drawing.Point(531, 755)
        Me.M1to4N_23.Name = "M1to4N_23"
        Me.M1to4N_23.ReadOnly = True
        Me.M1to4N_23.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_23.TabIndex = 6174
        Me.M1to4N_23.TabStop = False
        Me.M1to4N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_211.Location = New System.Drawing.Point(1051, 837)
        Me.F5to9N_211.Name = "F5to9N_211"
        Me.F5to9N_211.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_211.TabIndex = 7236
        Me.F5to9N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_18.Location = New System.Drawing.Point(427, 426)
        Me.TotalMN_18.Name = "TotalMN_18"
        Me.TotalMN_18.ReadOnly = True
        Me.TotalMN_18.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_18.TabIndex = 6106
        Me.TotalMN_18.TabStop = False
        Me.TotalMN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_18.Location = New System.Drawing.Point(375, 426)
        Me.TotalN_18.Name = "TotalN_18"
        Me.TotalN_18.ReadOnly = True
        Me.TotalN_18.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_18.TabIndex = 6105
        Me.TotalN_18.TabStop = False
        Me.TotalN_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_210.Location = New System.Drawing.Point(1051, 796)
        Me.F5to9N_210.Name = "F5to9N_210"
        Me.F5to9N_210.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_210.TabIndex = 7218
        Me.F5to9N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_211.Location = New System.Drawing.Point(999, 837)
        Me.F1to4N_211.Name = "F1to4N_211"
        Me.F1to4N_211.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_211.TabIndex = 7235
        Me.F1to4N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_22.Location = New System.Drawing.Point(375, 714)
        Me.TotalN_22.Name = "TotalN_22"
        Me.TotalN_22.ReadOnly = True
        Me.TotalN_22.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_22.TabIndex = 6158
        Me.TotalN_22.TabStop = False
        Me.TotalN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_21.Location = New System.Drawing.Point(999, 673)
        Me.F1to4N_21.Name = "F1to4N_21"
        Me.F1to4N_21.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_21.TabIndex = 7181
        Me.F1to4N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_211.Location = New System.Drawing.Point(947, 837)
        Me.FLT1N_211.Name = "FLT1N_211"
        Me.FLT1N_211.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_211.TabIndex = 7234
        Me.FLT1N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_210.Location = New System.Drawing.Point(999, 796)
        Me.F1to4N_210.Name = "F1to4N_210"
        Me.F1to4N_210.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_210.TabIndex = 7217
        Me.F1to4N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_15.Location = New System.Drawing.Point(1363, 262)
        Me.PregN_15.Name = "PregN_15"
        Me.PregN_15.Size = New System.Drawing.Size(44, 22)
        Me.PregN_15.TabIndex = 7068
        Me.PregN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_21.Location = New System.Drawing.Point(947, 673)
        Me.FLT1N_21.Name = "FLT1N_21"
        Me.FLT1N_21.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_21.TabIndex = 7180
        Me.FLT1N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_211.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_211.Location = New System.Drawing.Point(895, 837)
        Me.TotalFN_211.Name = "TotalFN_211"
        Me.TotalFN_211.ReadOnly = True
        Me.TotalFN_211.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_211.TabIndex = 6203
        Me.TotalFN_211.TabStop = False
        Me.TotalFN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_15.Location = New System.Drawing.Point(1311, 262)
        Me.F50Plus_15.Name = "F50Plus_15"
        Me.F50Plus_15.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_15.TabIndex = 7067
        Me.F50Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_210.Location = New System.Drawing.Point(947, 796)
        Me.FLT1N_210.Name = "FLT1N_210"
        Me.FLT1N_210.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_210.TabIndex = 7216
        Me.FLT1N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_22.Location = New System.Drawing.Point(843, 714)
        Me.M50Plus_22.Name = "M50Plus_22"
        Me.M50Plus_22.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_22.TabIndex = 7197
        Me.M50Plus_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_211.Location = New System.Drawing.Point(843, 837)
        Me.M50Plus_211.Name = "M50Plus_211"
        Me.M50Plus_211.Size = New System.Drawing.Size(44, 22)
        Me.M50Plus_211.TabIndex = 7233
        Me.M50Plus_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_22.Location = New System.Drawing.Point(531, 714)
        Me.M1to4N_22.Name = "M1to4N_22"
        Me.M1to4N_22.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_22.TabIndex = 7191
        Me.M1to4N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_22.Location = New System.Drawing.Point(1051, 714)
        Me.F5to9N_22.Name = "F5to9N_22"
        Me.F5to9N_22.Size = New System.Drawing.Size(45, 22)
        Me.F5to9N_22.TabIndex = 7200
        Me.F5to9N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_210.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_210.Location = New System.Drawing.Point(895, 796)
        Me.TotalFN_210.Name = "TotalFN_210"
        Me.TotalFN_210.ReadOnly = True
        Me.TotalFN_210.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_210.TabIndex = 6190
        Me.TotalFN_210.TabStop = False
        Me.TotalFN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_211.Location = New System.Drawing.Point(583, 837)
        Me.M5to9N_211.Name = "M5to9N_211"
        Me.M5to9N_211.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_211.TabIndex = 7228
        Me.M5to9N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_15.Location = New System.Drawing.Point(1051, 262)
        Me.F5to9N_15.Name = "F5to9N_15"
        Me.F5to9N_15.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_15.TabIndex = 7062
        Me.F5to9N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_14.Location = New System.Drawing.Point(999, 221)
        Me.F1to4N_14.Name = "F1to4N_14"
        Me.F1to4N_14.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_14.TabIndex = 7044
        Me.F1to4N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_211.Location = New System.Drawing.Point(531, 837)
        Me.M1to4N_211.Name = "M1to4N_211"
        Me.M1to4N_211.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_211.TabIndex = 7227
        Me.M1to4N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_210.Location = New System.Drawing.Point(843, 796)
        Me.M50Plus_210.Name = "M50Plus_210"
        Me.M50Plus_210.Size = New System.Drawing.Size(44, 22)
        Me.M50Plus_210.TabIndex = 7215
        Me.M50Plus_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.F1to4N_13.Location = New System.Drawing.Point(999, 180)
        Me.F1to4N_13.Name = "F1to4N_13"
        Me.F1to4N_13.ReadOnly = True
        Me.F1to4N_13.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_13.TabIndex = 6035
        Me.F1to4N_13.TabStop = False
        Me.F1to4N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_22.Location = New System.Drawing.Point(947, 714)
        Me.FLT1N_22.Name = "FLT1N_22"
        Me.FLT1N_22.Size = New System.Drawing.Size(45, 22)
        Me.FLT1N_22.TabIndex = 7198
        Me.FLT1N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_211.Location = New System.Drawing.Point(479, 837)
        Me.MLT1N_211.Name = "MLT1N_211"
        Me.MLT1N_211.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_211.TabIndex = 7226
        Me.MLT1N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_22.Location = New System.Drawing.Point(895, 714)
        Me.TotalFN_22.Name = "TotalFN_22"
        Me.TotalFN_22.ReadOnly = True
        Me.TotalFN_22.Size = New System.Drawing.Size(45, 22)
        Me.TotalFN_22.TabIndex = 6164
        Me.TotalFN_22.TabStop = False
        Me.TotalFN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_210.Location = New System.Drawing.Point(583, 796)
        Me.M5to9N_210.Name = "M5to9N_210"
        Me.M5to9N_210.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_210.TabIndex = 7210
        Me.M5to9N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_11.Location = New System.Drawing.Point(1051, 98)
        Me.F5to9N_11.Name = "F5to9N_11"
        Me.F5to9N_11.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_11.TabIndex = 7011
        Me.F5to9N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_211.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_211.Location = New System.Drawing.Point(427, 837)
        Me.TotalMN_211.Name = "TotalMN_211"
        Me.TotalMN_211.ReadOnly = True
        Me.TotalMN_211.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_211.TabIndex = 6198
        Me.TotalMN_211.TabStop = False
        Me.TotalMN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_15.Location = New System.Drawing.Point(999, 262)
        Me.F1to4N_15.Name = "F1to4N_15"
        Me.F1to4N_15.Size = New System.Drawing.Size(44, 22)
        Me.F1to4N_15.TabIndex = 7061
        Me.F1to4N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_15.Location = New System.Drawing.Point(947, 262)
        Me.FLT1N_15.Name = "FLT1N_15"
        Me.FLT1N_15.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_15.TabIndex = 7060
        Me.FLT1N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_210.Location = New System.Drawing.Point(531, 796)
        Me.M1to4N_210.Name = "M1to4N_210"
        Me.M1to4N_210.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_210.TabIndex = 7209
        Me.M1to4N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_211.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_211.Location = New System.Drawing.Point(375, 837)
        Me.TotalN_211.Name = "TotalN_211"
        Me.TotalN_211.ReadOnly = True
        Me.TotalN_211.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_211.TabIndex = 6197
        Me.TotalN_211.TabStop = False
        Me.TotalN_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_15.Location = New System.Drawing.Point(895, 262)
        Me.TotalFN_15.Name = "TotalFN_15"
        Me.TotalFN_15.ReadOnly = True
        Me.TotalFN_15.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_15.TabIndex = 6059
        Me.TotalFN_15.TabStop = False
        Me.TotalFN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_21.Location = New System.Drawing.Point(843, 673)
        Me.M50Plus_21.Name = "M50Plus_21"
        Me.M50Plus_21.Size = New System.Drawing.Size(45, 22)
        Me.M50Plus_21.TabIndex = 7179
        Me.M50Plus_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label148.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label148.Location = New System.Drawing.Point(1, 664)
        Me.Label148.Margin = New System.Windows.Forms.Padding(0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(370, 40)
        Me.Label148.TabIndex = 2
        Me.Label148.Text = "2.1 Cumulative number of persons ever started ART at this facility at beginning of the reporting quarter"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MLT1N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_210.Location = New System.Drawing.Point(479, 796)
        Me.MLT1N_210.Name = "MLT1N_210"
        Me.MLT1N_210.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_210.TabIndex = 7208
        Me.MLT1N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F1to4N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F1to4N_22.Location = New System.Drawing.Point(999, 714)
        Me.F1to4N_22.Name = "F1to4N_22"
        Me.F1to4N_22.Size = New System.Drawing.Size(45, 22)
        Me.F1to4N_22.TabIndex = 7199
        Me.F1to4N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_21.Location = New System.Drawing.Point(1363, 673)
        Me.PregN_21.Name = "PregN_21"
        Me.PregN_21.Size = New System.Drawing.Size(44, 22)
        Me.PregN_21.TabIndex = 7188
        Me.PregN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_21.Location = New System.Drawing.Point(583, 673)
        Me.M5to9N_21.Name = "M5to9N_21"
        Me.M5to9N_21.Size = New System.Drawing.Size(45, 22)
        Me.M5to9N_21.TabIndex = 7174
        Me.M5to9N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label149.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label149.Location = New System.Drawing.Point(1, 705)
        Me.Label149.Margin = New System.Windows.Forms.Padding(0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(370, 40)
        Me.Label149.TabIndex = 4
        Me.Label149.Text = "2.2 Persons NEWLY initiated on ART at this facility during the reporting quarter (EXCLUDE TI)"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotalMN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_210.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_210.Location = New System.Drawing.Point(427, 796)
        Me.TotalMN_210.Name = "TotalMN_210"
        Me.TotalMN_210.ReadOnly = True
        Me.TotalMN_210.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_210.TabIndex = 6185
        Me.TotalMN_210.TabStop = False
        Me.TotalMN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_21.Location = New System.Drawing.Point(479, 673)
        Me.MLT1N_21.Name = "MLT1N_21"
        Me.MLT1N_21.Size = New System.Drawing.Size(45, 22)
        Me.MLT1N_21.TabIndex = 7172
        Me.MLT1N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_21.Location = New System.Drawing.Point(531, 673)
        Me.M1to4N_21.Name = "M1to4N_21"
        Me.M1to4N_21.Size = New System.Drawing.Size(45, 22)
        Me.M1to4N_21.TabIndex = 7173
        Me.M1to4N_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M50Plus_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M50Plus_15.Location = New System.Drawing.Point(843, 262)
        Me.M50Plus_15.Name = "M50Plus_15"
        Me.M50Plus_15.Size = New System.Drawing.Size(44, 22)
        Me.M50Plus_15.TabIndex = 7059
        Me.M50Plus_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_15.Location = New System.Drawing.Point(583, 262)
        Me.M5to9N_15.Name = "M5to9N_15"
        Me.M5to9N_15.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_15.TabIndex = 7054
        Me.M5to9N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_210.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_210.Location = New System.Drawing.Point(375, 796)
        Me.TotalN_210.Name = "TotalN_210"
        Me.TotalN_210.ReadOnly = True
        Me.TotalN_210.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_210.TabIndex = 6184
        Me.TotalN_210.TabStop = False
        Me.TotalN_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M1to4N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M1to4N_15.Location = New System.Drawing.Point(531, 262)
        Me.M1to4N_15.Name = "M1to4N_15"
        Me.M1to4N_15.Size = New System.Drawing.Size(44, 22)
        Me.M1to4N_15.TabIndex = 7053
        Me.M1to4N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_21.Location = New System.Drawing.Point(895, 673)
        Me.TotalFN_21.Name = "TotalFN_21"
        Me.TotalFN_21.ReadOnly = True
        Me.TotalFN_21.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_21.TabIndex = 6151
        Me.TotalFN_21.TabStop = False
        Me.TotalFN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label150.Location = New System.Drawing.Point(1, 828)
        Me.Label150.Margin = New System.Windows.Forms.Padding(0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(370, 40)
        Me.Label150.TabIndex = 136
        Me.Label150.Text = "2.11 Cumulative number of persons ever  on ART at this facility at the end of the quarter (include TI on ART)"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MLT1N_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_15.Location = New System.Drawing.Point(479, 262)
        Me.MLT1N_15.Name = "MLT1N_15"
        Me.MLT1N_15.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_15.TabIndex = 7052
        Me.MLT1N_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_21.Location = New System.Drawing.Point(427, 673)
        Me.TotalMN_21.Name = "TotalMN_21"
        Me.TotalMN_21.ReadOnly = True
        Me.TotalMN_21.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_21.TabIndex = 6146
        Me.TotalMN_21.TabStop = False
        Me.TotalMN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_22.Location = New System.Drawing.Point(583, 714)
        Me.M5to9N_22.Name = "M5to9N_22"
        Me.M5to9N_22.Size = New System.Drawing.Size(45, 22)
        Me.M5to9N_22.TabIndex = 7192
        Me.M5to9N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_15.Location = New System.Drawing.Point(375, 262)
        Me.TotalN_15.Name = "TotalN_15"
        Me.TotalN_15.ReadOnly = True
        Me.TotalN_15.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_15.TabIndex = 6053
        Me.TotalN_15.TabStop = False
        Me.TotalN_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_14.Location = New System.Drawing.Point(1363, 221)
        Me.PregN_14.Name = "PregN_14"
        Me.PregN_14.Size = New System.Drawing.Size(44, 22)
        Me.PregN_14.TabIndex = 7051
        Me.PregN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_21.Location = New System.Drawing.Point(375, 673)
        Me.TotalN_21.Name = "TotalN_21"
        Me.TotalN_21.ReadOnly = True
        Me.TotalN_21.Size = New System.Drawing.Size(45, 22)
        Me.TotalN_21.TabIndex = 6145
        Me.TotalN_21.TabStop = False
        Me.TotalN_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_14.Location = New System.Drawing.Point(1311, 221)
        Me.F50Plus_14.Name = "F50Plus_14"
        Me.F50Plus_14.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_14.TabIndex = 7050
        Me.F50Plus_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_14.Location = New System.Drawing.Point(1051, 221)
        Me.F5to9N_14.Name = "F5to9N_14"
        Me.F5to9N_14.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_14.TabIndex = 7045
        Me.F5to9N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FLT1N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FLT1N_14.Location = New System.Drawing.Point(947, 221)
        Me.FLT1N_14.Name = "FLT1N_14"
        Me.FLT1N_14.Size = New System.Drawing.Size(44, 22)
        Me.FLT1N_14.TabIndex = 7043
        Me.FLT1N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_22.Location = New System.Drawing.Point(479, 714)
        Me.MLT1N_22.Name = "MLT1N_22"
        Me.MLT1N_22.Size = New System.Drawing.Size(45, 22)
        Me.MLT1N_22.TabIndex = 7190
        Me.MLT1N_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalFN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalFN_14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalFN_14.Location = New System.Drawing.Point(895, 221)
        Me.TotalFN_14.Name = "TotalFN_14"
        Me.TotalFN_14.ReadOnly = True
        Me.TotalFN_14.Size = New System.Drawing.Size(44, 22)
        Me.TotalFN_14.TabIndex = 6046
        Me.TotalFN_14.TabStop = False
        Me.TotalFN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_14.Location = New System.Drawing.Point(583, 221)
        Me.M5to9N_14.Name = "M5to9N_14"
        Me.M5to9N_14.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_14.TabIndex = 7037
        Me.M5to9N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label151.Location = New System.Drawing.Point(1, 787)
        Me.Label151.Margin = New System.Windows.Forms.Padding(0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(370, 40)
        Me.Label151.TabIndex = 139
        Me.Label151.Text = "2.10 Number of persons on ART and already enrolled in the program who tranferred in the facility during the reporting quarter"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MLT1N_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_14.Location = New System.Drawing.Point(479, 221)
        Me.MLT1N_14.Name = "MLT1N_14"
        Me.MLT1N_14.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_14.TabIndex = 7035
        Me.MLT1N_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Blue
        Me.Label167.Location = New System.Drawing.Point(1363, 624)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(41, 39)
        Me.Label167.TabIndex = 133
        Me.Label167.Text = "Pregnant women"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(1311, 624)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(44, 36)
        Me.Label168.TabIndex = 132
        Me.Label168.Text = "50+ years"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(1051, 624)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(44, 36)
        Me.Label169.TabIndex = 131
        Me.Label169.Text = "5-9 years"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BFeedN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BFeedN_22.BackColor = System.Drawing.SystemColors.Window
        Me.BFeedN_22.Location = New System.Drawing.Point(1415, 714)
        Me.BFeedN_22.Name = "BFeedN_22"
        Me.BFeedN_22.Size = New System.Drawing.Size(45, 22)
        Me.BFeedN_22.TabIndex = 7207
        Me.BFeedN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(999, 624)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(44, 36)
        Me.Label170.TabIndex = 130
        Me.Label170.Text = "1-4 years"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalMN_22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_22.Location = New System.Drawing.Point(427, 714)
        Me.TotalMN_22.Name = "TotalMN_22"
        Me.TotalMN_22.ReadOnly = True
        Me.TotalMN_22.Size = New System.Drawing.Size(45, 22)
        Me.TotalMN_22.TabIndex = 6159
        Me.TotalMN_22.TabStop = False
        Me.TotalMN_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(947, 624)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(36, 36)
        Me.Label171.TabIndex = 129
        Me.Label171.Text = "<1 year"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(843, 624)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(44, 36)
        Me.Label172.TabIndex = 127
        Me.Label172.Text = "50+ years"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(583, 624)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(44, 36)
        Me.Label173.TabIndex = 126
        Me.Label173.Text = "5-9 years"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Blue
        Me.Label174.Location = New System.Drawing.Point(531, 624)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(44, 36)
        Me.Label174.TabIndex = 22
        Me.Label174.Text = "1-4 years"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label175.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label175, 11)
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(892, 603)
        Me.Label175.Margin = New System.Windows.Forms.Padding(0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(572, 20)
        Me.Label175.TabIndex = 3
        Me.Label175.Text = "Females"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(479, 624)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(36, 36)
        Me.Label176.TabIndex = 21
        Me.Label176.Text = "<1 year"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label177.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label177, 9)
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(424, 603)
        Me.Label177.Margin = New System.Windows.Forms.Padding(0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(467, 20)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "Males"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label178.AutoSize = True
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(427, 624)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(45, 39)
        Me.Label178.TabIndex = 125
        Me.Label178.Text = "Total"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label179.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(372, 603)
        Me.Label179.Margin = New System.Windows.Forms.Padding(0)
        Me.Label179.Name = "Label179"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label179, 2)
        Me.Label179.Size = New System.Drawing.Size(51, 60)
        Me.Label179.TabIndex = 25
        Me.Label179.Text = "Total"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(895, 624)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(45, 39)
        Me.Label180.TabIndex = 128
        Me.Label180.Text = "Total"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalN_14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_14.Location = New System.Drawing.Point(375, 221)
        Me.TotalN_14.Name = "TotalN_14"
        Me.TotalN_14.ReadOnly = True
        Me.TotalN_14.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_14.TabIndex = 6040
        Me.TotalN_14.TabStop = False
        Me.TotalN_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.F50Plus_13.Location = New System.Drawing.Point(1311, 180)
        Me.F50Plus_13.Name = "F50Plus_13"
        Me.F50Plus_13.ReadOnly = True
        Me.F50Plus_13.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_13.TabIndex = 6037
        Me.F50Plus_13.TabStop = False
        Me.F50Plus_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F5to9N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F5to9N_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.F5to9N_13.Location = New System.Drawing.Point(1051, 180)
        Me.F5to9N_13.Name = "F5to9N_13"
        Me.F5to9N_13.ReadOnly = True
        Me.F5to9N_13.Size = New System.Drawing.Size(44, 22)
        Me.F5to9N_13.TabIndex = 6036
        Me.F5to9N_13.TabStop = False
        Me.F5to9N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.M5to9N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M5to9N_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.M5to9N_13.Location = New System.Drawing.Point(583, 180)
        Me.M5to9N_13.Name = "M5to9N_13"
        Me.M5to9N_13.ReadOnly = True
        Me.M5to9N_13.Size = New System.Drawing.Size(44, 22)
        Me.M5to9N_13.TabIndex = 6031
        Me.M5to9N_13.TabStop = False
        Me.M5to9N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MLT1N_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MLT1N_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.MLT1N_13.Location = New System.Drawing.Point(479, 180)
        Me.MLT1N_13.Name = "MLT1N_13"
        Me.MLT1N_13.ReadOnly = True
        Me.MLT1N_13.Size = New System.Drawing.Size(44, 22)
        Me.MLT1N_13.TabIndex = 6029
        Me.MLT1N_13.TabStop = False
        Me.MLT1N_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalMN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalMN_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalMN_13.Location = New System.Drawing.Point(427, 180)
        Me.TotalMN_13.Name = "TotalMN_13"
        Me.TotalMN_13.ReadOnly = True
        Me.TotalMN_13.Size = New System.Drawing.Size(44, 22)
        Me.TotalMN_13.TabIndex = 6028
        Me.TotalMN_13.TabStop = False
        Me.TotalMN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_13.Location = New System.Drawing.Point(375, 180)
        Me.TotalN_13.Name = "TotalN_13"
        Me.TotalN_13.ReadOnly = True
        Me.TotalN_13.Size = New System.Drawing.Size(44, 22)
        Me.TotalN_13.TabIndex = 6027
        Me.TotalN_13.TabStop = False
        Me.TotalN_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PregN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PregN_12.Location = New System.Drawing.Point(1363, 139)
        Me.PregN_12.Name = "PregN_12"
        Me.PregN_12.Size = New System.Drawing.Size(44, 22)
        Me.PregN_12.TabIndex = 7034
        Me.PregN_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F50Plus_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F50Plus_12.Location = New System.Drawing.Point(1311, 139)
        Me.F50Plus_12.Name = "F50Plus_12"
        Me.F50Plus_12.Size = New System.Drawing.Size(44, 22)
        Me.F50Plus_12.TabIndex = 7033
        Me.F50Plus_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalN_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalN_12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalN_12.Location = New System.Drawing.Point(375, 139)
        Me.TotalN_12.Name = "TotalN_12"
        Me.TotalN_12.ReadOnly = True
        Me.TotalN_12.Size = New System.Drawing.Size(44, 22)
    End Sub
End Class
