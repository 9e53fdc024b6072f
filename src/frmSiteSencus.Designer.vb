<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteSencus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComboProgram = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdAddPOS = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFacilityID = New System.Windows.Forms.TextBox()
        Me.ComboFacility = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDistrictID = New System.Windows.Forms.TextBox()
        Me.txtRegionID = New System.Windows.Forms.TextBox()
        Me.ComboDistrict = New System.Windows.Forms.ComboBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboPOS = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ComboProgram)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.cmdAddPOS)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.ComboPOS)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Location = New System.Drawing.Point(26, 25)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1980, 240)
        Me.Panel3.TabIndex = 80
        '
        'ComboProgram
        '
        Me.ComboProgram.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProgram.FormattingEnabled = True
        Me.ComboProgram.Items.AddRange(New Object() {"Program", "HTS POS", "KVP Category"})
        Me.ComboProgram.Location = New System.Drawing.Point(872, 97)
        Me.ComboProgram.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ComboProgram.Name = "ComboProgram"
        Me.ComboProgram.Size = New System.Drawing.Size(458, 44)
        Me.ComboProgram.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(724, 105)
        Me.Label3.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 36)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Program"
        '
        'cmdAddPOS
        '
        Me.cmdAddPOS.Location = New System.Drawing.Point(1478, 91)
        Me.cmdAddPOS.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.cmdAddPOS.Name = "cmdAddPOS"
        Me.cmdAddPOS.Size = New System.Drawing.Size(178, 74)
        Me.cmdAddPOS.TabIndex = 39
        Me.cmdAddPOS.Text = "Add POS"
        Me.cmdAddPOS.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(742, 35)
        Me.Label5.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 36)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Facility"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(1338, 34)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(128, 31)
        Me.txtFacilityID.TabIndex = 35
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(870, 29)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(458, 44)
        Me.ComboFacility.TabIndex = 30
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(16, -2)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.GroupBox3.Size = New System.Drawing.Size(616, 167)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(496, 116)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(78, 31)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(496, 50)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(78, 31)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(174, 105)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(316, 44)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(174, 39)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(316, 44)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 112)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 36)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 36)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'ComboPOS
        '
        Me.ComboPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPOS.FormattingEnabled = True
        Me.ComboPOS.Items.AddRange(New Object() {"80"})
        Me.ComboPOS.Location = New System.Drawing.Point(866, 169)
        Me.ComboPOS.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ComboPOS.Name = "ComboPOS"
        Me.ComboPOS.Size = New System.Drawing.Size(458, 44)
        Me.ComboPOS.TabIndex = 36
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(738, 176)
        Me.Label49.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 36)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "POS"
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.BackColor = System.Drawing.Color.Ivory
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(26, 283)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 8)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(720, 820)
        Me.ListView1.TabIndex = 176
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'frmSiteSencus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2364, 1188)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "frmSiteSencus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSiteSencus"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFacilityID As System.Windows.Forms.TextBox
    Friend WithEvents ComboFacility As System.Windows.Forms.ComboBox
    Friend WithEvents POSID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDistrictID As System.Windows.Forms.TextBox
    Friend WithEvents txtRegionID As System.Windows.Forms.TextBox
    Friend WithEvents ComboDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents ComboRegion As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboPOS As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents cmdAddPOS As Button
    Friend WithEvents ComboProgram As ComboBox
    Friend WithEvents Label3 As Label
End Class
