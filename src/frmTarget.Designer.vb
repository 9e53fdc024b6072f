<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTarget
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDistrictID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRegionID = New System.Windows.Forms.TextBox()
        Me.txtFacilityID = New System.Windows.Forms.TextBox()
        Me.ComboDistrict = New System.Windows.Forms.ComboBox()
        Me.ComboFacility = New System.Windows.Forms.ComboBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboYear = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboIndicator = New System.Windows.Forms.ComboBox()
        Me.ComboDisagregate = New System.Windows.Forms.ComboBox()
        Me.ComboProgram = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboQuater = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CmbServer = New System.Windows.Forms.ComboBox()
        Me.LabelIndicatorDisag = New System.Windows.Forms.TextBox()
        Me.LabelIndicator = New System.Windows.Forms.TextBox()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.txtFacilityID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboFacility)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ComboYear)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(867, 66)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistrictID.Location = New System.Drawing.Point(386, 28)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(29, 15)
        Me.txtDistrictID.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(458, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Facility"
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegionID.Location = New System.Drawing.Point(186, 28)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(29, 15)
        Me.txtRegionID.TabIndex = 16
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFacilityID.Location = New System.Drawing.Point(690, 27)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(48, 15)
        Me.txtFacilityID.TabIndex = 24
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(265, 22)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(121, 24)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(512, 22)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(174, 24)
        Me.ComboFacility.TabIndex = 20
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(65, 22)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(121, 24)
        Me.ComboRegion.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(745, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Year"
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Location = New System.Drawing.Point(787, 22)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(74, 24)
        Me.ComboYear.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(213, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Indicator disagregate"
        '
        'ComboIndicator
        '
        Me.ComboIndicator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIndicator.DropDownWidth = 800
        Me.ComboIndicator.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIndicator.FormattingEnabled = True
        Me.ComboIndicator.Location = New System.Drawing.Point(161, 162)
        Me.ComboIndicator.Name = "ComboIndicator"
        Me.ComboIndicator.Size = New System.Drawing.Size(533, 24)
        Me.ComboIndicator.TabIndex = 25
        '
        'ComboDisagregate
        '
        Me.ComboDisagregate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDisagregate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDisagregate.FormattingEnabled = True
        Me.ComboDisagregate.Location = New System.Drawing.Point(161, 248)
        Me.ComboDisagregate.Name = "ComboDisagregate"
        Me.ComboDisagregate.Size = New System.Drawing.Size(533, 24)
        Me.ComboDisagregate.TabIndex = 28
        '
        'ComboProgram
        '
        Me.ComboProgram.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProgram.FormattingEnabled = True
        Me.ComboProgram.Location = New System.Drawing.Point(161, 103)
        Me.ComboProgram.Name = "ComboProgram"
        Me.ComboProgram.Size = New System.Drawing.Size(262, 24)
        Me.ComboProgram.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Indicator"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Program"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 328)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Value"
        '
        'txtValue
        '
        Me.txtValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Location = New System.Drawing.Point(3, 3)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(157, 22)
        Me.txtValue.TabIndex = 31
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(803, 281)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 32)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboQuater)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.CmbServer)
        Me.Panel1.Controls.Add(Me.LabelIndicatorDisag)
        Me.Panel1.Controls.Add(Me.LabelIndicator)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ComboProgram)
        Me.Panel1.Controls.Add(Me.ComboDisagregate)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ComboIndicator)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(4, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(899, 366)
        Me.Panel1.TabIndex = 35
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(769, 78)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(85, 23)
        Me.ComboQuater.TabIndex = 42
        Me.ComboQuater.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtValue, 0, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(159, 321)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 32)
        Me.TableLayoutPanel1.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(825, 319)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 29)
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'CmbServer
        '
        Me.CmbServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbServer.FormattingEnabled = True
        Me.CmbServer.Location = New System.Drawing.Point(636, 323)
        Me.CmbServer.Name = "CmbServer"
        Me.CmbServer.Size = New System.Drawing.Size(183, 24)
        Me.CmbServer.TabIndex = 39
        Me.CmbServer.Visible = False
        '
        'LabelIndicatorDisag
        '
        Me.LabelIndicatorDisag.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LabelIndicatorDisag.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LabelIndicatorDisag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndicatorDisag.ForeColor = System.Drawing.Color.Red
        Me.LabelIndicatorDisag.Location = New System.Drawing.Point(161, 275)
        Me.LabelIndicatorDisag.Multiline = True
        Me.LabelIndicatorDisag.Name = "LabelIndicatorDisag"
        Me.LabelIndicatorDisag.ReadOnly = True
        Me.LabelIndicatorDisag.Size = New System.Drawing.Size(533, 38)
        Me.LabelIndicatorDisag.TabIndex = 38
        '
        'LabelIndicator
        '
        Me.LabelIndicator.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LabelIndicator.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LabelIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndicator.ForeColor = System.Drawing.Color.Red
        Me.LabelIndicator.Location = New System.Drawing.Point(161, 191)
        Me.LabelIndicator.Multiline = True
        Me.LabelIndicator.Name = "LabelIndicator"
        Me.LabelIndicator.ReadOnly = True
        Me.LabelIndicator.Size = New System.Drawing.Size(533, 44)
        Me.LabelIndicator.TabIndex = 37
        '
        'frmTarget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 409)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTarget"
        Me.Text = "frmTarget"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDistrictID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRegionID As System.Windows.Forms.TextBox
    Friend WithEvents txtFacilityID As System.Windows.Forms.TextBox
    Friend WithEvents ComboDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents ComboFacility As System.Windows.Forms.ComboBox
    Friend WithEvents ComboRegion As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboIndicator As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDisagregate As System.Windows.Forms.ComboBox
    Friend WithEvents ComboProgram As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelIndicatorDisag As TextBox
    Friend WithEvents LabelIndicator As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents CmbServer As ComboBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ComboQuater As ComboBox
End Class
