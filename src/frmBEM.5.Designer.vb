<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBEM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.InitializeComponentPart1()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart1()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboQuater = New System.Windows.Forms.ComboBox()
        Me.ComboYear = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDistrictID = New System.Windows.Forms.TextBox()
        Me.txtRegionID = New System.Windows.Forms.TextBox()
        Me.ComboDistrict = New System.Windows.Forms.ComboBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFacilityID = New System.Windows.Forms.TextBox()
        Me.ComboFacility = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.BEM01_1 = New System.Windows.Forms.TextBox()
        Me.BEM01_2 = New System.Windows.Forms.TextBox()
        Me.BEM01_3 = New System.Windows.Forms.TextBox()
        Me.BEM01_4 = New System.Windows.Forms.TextBox()
        Me.BEM01_5 = New System.Windows.Forms.TextBox()
        Me.BEM01_6 = New System.Windows.Forms.TextBox()
        Me.BEM01_7 = New System.Windows.Forms.TextBox()
        Me.BEM01_8 = New System.Windows.Forms.TextBox()
        Me.BEM01_9 = New System.Windows.Forms.TextBox()
        Me.BEM01_10 = New System.Windows.Forms.TextBox()
        Me.BEM01_11 = New System.Windows.Forms.TextBox()
        Me.BEMC01_12 = New System.Windows.Forms.TextBox()
        Me.BEM01_13 = New System.Windows.Forms.TextBox()
        Me.BEM01_14 = New System.Windows.Forms.TextBox()
        Me.BEM01_15 = New System.Windows.Forms.TextBox()
        Me.BEM01_16 = New System.Windows.Forms.TextBox()
        Me.BEM01_17 = New System.Windows.Forms.TextBox()
        Me.BEM01_18 = New System.Windows.Forms.TextBox()
        Me.BEM01_19 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BEM02_1 = New System.Windows.Forms.TextBox()
        Me.BEM02_2 = New System.Windows.Forms.TextBox()
        Me.BEM02_3 = New System.Windows.Forms.TextBox()
        Me.BEM02_4 = New System.Windows.Forms.TextBox()
        Me.BEM02_5 = New System.Windows.Forms.TextBox()
        Me.BEM02_6 = New System.Windows.Forms.TextBox()
        Me.BEM02_7 = New System.Windows.Forms.TextBox()
        Me.BEM02_8 = New System.Windows.Forms.TextBox()
        Me.BEM02_9 = New System.Windows.Forms.TextBox()
        Me.BEM02_10 = New System.Windows.Forms.TextBox()
        Me.BEM02_11 = New System.Windows.Forms.TextBox()
        Me.BEM02_12 = New System.Windows.Forms.TextBox()
        Me.BEM02_13 = New System.Windows.Forms.TextBox()
        Me.BEM02_14 = New System.Windows.Forms.TextBox()
        Me.BEM02_15 = New System.Windows.Forms.TextBox()
        Me.BEM02_16 = New System.Windows.Forms.TextBox()
        Me.BEM02_17 = New System.Windows.Forms.TextBox()
        Me.BEM02_18 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.BEM03_1 = New System.Windows.Forms.TextBox()
        Me.BEM03_2 = New System.Windows.Forms.TextBox()
        Me.BEM03_3 = New System.Windows.Forms.TextBox()
        Me.BEM03_4 = New System.Windows.Forms.TextBox()
        Me.BEM03_5 = New System.Windows.Forms.TextBox()
        Me.BEM03_6 = New System.Windows.Forms.TextBox()
        Me.BEM03_7 = New System.Windows.Forms.TextBox()
        Me.BEM03_8 = New System.Windows.Forms.TextBox()
        Me.BEM03_9 = New System.Windows.Forms.TextBox()
        Me.BEM03_10 = New System.Windows.Forms.TextBox()
        Me.BEM03_11 = New System.Windows.Forms.TextBox()
        Me.BEM03_12 = New System.Windows.Forms.TextBox()
        Me.BEM03_13 = New System.Windows.Forms.TextBox()
        Me.BEM03_14 = New System.Windows.Forms.TextBox()
        Me.BEM03_15 = New System.Windows.Forms.TextBox()
        Me.BEM03_16 = New System.Windows.Forms.TextBox()
        Me.BEM03_17 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.BEM04_1 = New System.Windows.Forms.TextBox()
        Me.BEM04_2 = New System.Windows.Forms.TextBox()
        Me.BEM04_3 = New System.Windows.Forms.TextBox()
        Me.BEM04_4 = New System.Windows.Forms.TextBox()
        Me.BEM04_5 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.BEM04_6 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.BEM04_7 = New System.Windows.Forms.TextBox()
        Me.BEM04_8 = New System.Windows.Forms.TextBox()
        Me.BEM04_9 = New System.Windows.Forms.TextBox()
        Me.BEM04_10 = New System.Windows.Forms.TextBox()
        Me.BEM04_11 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.BEM05_COL1_1 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_3 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_2 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_4 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_5 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_6 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL1_7 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.BEM05_COL2_1 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_2 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_3 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_4 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_5 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_6 = New System.Windows.Forms.TextBox()
        Me.BEM05_COL2_7 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.BEM041_1 = New System.Windows.Forms.TextBox()
        Me.BEM041_2 = New System.Windows.Forms.TextBox()
        Me.BEM041_3 = New System.Windows.Forms.TextBox()
        Me.BEM041_4 = New System.Windows.Forms.TextBox()
        Me.BEM041_5 = New System.Windows.Forms.TextBox()
        Me.BEM041_6 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.BEM042_1 = New System.Windows.Forms.TextBox()
        Me.BEM042_3 = New System.Windows.Forms.TextBox()
        Me.BEM042_4 = New System.Windows.Forms.TextBox()
        Me.BEM042_5 = New System.Windows.Forms.TextBox()
        Me.BEM042_6 = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.BEM042_2 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.BEM041_7 = New System.Windows.Forms.TextBox()
        Me.BEM041_8 = New System.Windows.Forms.TextBox()
        Me.BEM041_9 = New System.Windows.Forms.TextBox()
        Me.BEM041_10 = New System.Windows.Forms.TextBox()
        Me.BEM041_11 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1000, 80)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox3.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox3.Text = "Location"
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Region"
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Location = New System.Drawing.Point(70, 19)
        Me.ComboRegion.Size = New System.Drawing.Size(150, 21)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(40, 20)
        Me.txtRegionID.TabIndex = 16
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(225, 19)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "District"
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Location = New System.Drawing.Point(70, 47)
        Me.ComboDistrict.Size = New System.Drawing.Size(150, 21)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(40, 20)
        Me.txtDistrictID.TabIndex = 17
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(225, 47)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Facility"
        Me.Label5.Location = New System.Drawing.Point(290, 22)
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Location = New System.Drawing.Point(350, 19)
        Me.ComboFacility.Size = New System.Drawing.Size(220, 21)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(40, 20)
        Me.txtFacilityID.TabIndex = 18
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(350, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Location = New System.Drawing.Point(580, 0)
        Me.GroupBox2.Size = New System.Drawing.Size(170, 76)
        Me.GroupBox2.Text = "Reporting Period"
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Year"
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Location = New System.Drawing.Point(65, 19)
        Me.ComboYear.Size = New System.Drawing.Size(95, 21)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Quarter"
        Me.Label4.Location = New System.Drawing.Point(6, 50)
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Location = New System.Drawing.Point(65, 47)
        Me.ComboQuater.Size = New System.Drawing.Size(95, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(760, 8)
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.Text = "Send SMS"
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.RowCount = 98
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 83)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.Label144.AutoSize = True
        Me.Label144.Name = "Label144"
        Me.Label144.Text = "BEmONC"
        Me.Label124.AutoSize = True
        Me.Label124.Name = "Label124"
        Me.Label124.Text = "Section 01"
        Me.Label102.AutoSize = True
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "01.1"
        Me.Label73.AutoSize = True
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "01.2"
        Me.Label67.AutoSize = True
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "01.3"
        Me.Label61.AutoSize = True
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "01.4"
        Me.Label54.AutoSize = True
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "01.5"
        Me.Label50.AutoSize = True
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "01.6"
        Me.Label44.AutoSize = True
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "01.7"
        Me.Label43.AutoSize = True
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "01.8"
        Me.Label42.AutoSize = True
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "01.9"
        Me.Label40.AutoSize = True
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "01.10"
        Me.Label39.AutoSize = True
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "01.11"
        Me.Label38.AutoSize = True
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "01.12"
        Me.Label37.AutoSize = True
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "01.13"
        Me.Label36.AutoSize = True
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "01.14"
        Me.Label195.AutoSize = True
        Me.Label195.Name = "Label195"
        Me.Label195.Text = "01.15"
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "01.16"
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "01.17"
        Me.Label9.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "01.18"
        Me.Label10.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "01.19"
        Me.Label11.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Section 02"
        Me.Label12.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "02.1"
        Me.Label13.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "02.2"
        Me.Label14.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "02.3"
        Me.Label15.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "02.4"
        Me.Label16.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "02.5"
        Me.Label17.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "02.6"
        Me.Label26.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "02.7"
        Me.Label25.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "02.8"
        Me.Label27.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "02.9"
        Me.Label24.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "02.10"
        Me.Label23.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "02.11"
        Me.Label22.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "02.12"
        Me.Label35.AutoSize = True
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "02.13"
        Me.Label34.AutoSize = True
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "02.14"
        Me.Label33.AutoSize = True
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "02.15"
        Me.Label18.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "02.16"
        Me.Label19.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "02.17"
        Me.Label32.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "02.18"
        Me.Label30.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Section 03"
        Me.Label20.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "03.1"
        Me.Label21.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "03.2"
        Me.Label41.AutoSize = True
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "03.3"
        Me.Label31.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "03.4"
        Me.Label28.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "03.5"
        Me.Label29.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "03.6"
        Me.Label45.AutoSize = True
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "03.7"
        Me.Label49.AutoSize = True
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "03.8"
        Me.Label48.AutoSize = True
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "03.9"
        Me.Label47.AutoSize = True
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "03.10"
        Me.Label46.AutoSize = True
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "03.11"
        Me.Label51.AutoSize = True
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "03.12"
        Me.Label52.AutoSize = True
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "03.13"
        Me.Label53.AutoSize = True
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "03.14"
        Me.Label55.AutoSize = True
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "03.15"
        Me.Label56.AutoSize = True
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "03.16"
        Me.Label57.AutoSize = True
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "03.17"
        Me.Label58.AutoSize = True
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Section 04"
        Me.Label60.AutoSize = True
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "04.1"
        Me.Label62.AutoSize = True
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "04.2"
        Me.Label63.AutoSize = True
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "04.3"
        Me.Label64.AutoSize = True
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "04.4"
        Me.Label65.AutoSize = True
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "04.5"
        Me.Label66.AutoSize = True
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "04.6"
        Me.Label68.AutoSize = True
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "04.7"
        Me.Label69.AutoSize = True
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "04.8"
        Me.Label70.AutoSize = True
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "04.9"
        Me.Label71.AutoSize = True
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "04.10"
        Me.Label72.AutoSize = True
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "04.11"
        Me.Label74.AutoSize = True
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Section 041"
        Me.Label75.AutoSize = True
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "041.1"
        Me.Label76.AutoSize = True
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "041.2"
        Me.Label77.AutoSize = True
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "041.3"
        Me.Label78.AutoSize = True
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "041.4"
        Me.Label79.AutoSize = True
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "041.5"
        Me.Label84.AutoSize = True
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "041.6"
        Me.Label80.AutoSize = True
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "041.7"
        Me.Label81.AutoSize = True
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "041.8"
        Me.Label82.AutoSize = True
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "041.9"
        Me.Label83.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "041.10"
        Me.Label85.AutoSize = True
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "041.11"
        Me.Label86.AutoSize = True
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "Section 042"
        Me.Label87.AutoSize = True
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "042.1"
        Me.Label88.AutoSize = True
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "042.2"
        Me.Label92.AutoSize = True
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "042.3"
        Me.Label91.AutoSize = True
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "042.4"
        Me.Label90.AutoSize = True
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "042.5"
        Me.Label89.AutoSize = True
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "042.6"
        Me.Label93.AutoSize = True
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "Section 05"
        Me.Label103.AutoSize = True
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "Column 1"
        Me.Label100.AutoSize = True
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Column 2"
        Me.Label104.AutoSize = True
        Me.Label104.Name = "Label104"
        Me.Label104.Text = "05.1"
        Me.Label94.AutoSize = True
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "05.2"
        Me.Label105.AutoSize = True
        Me.Label105.Name = "Label105"
        Me.Label105.Text = "05.3"
        Me.Label116.AutoSize = True
        Me.Label116.Name = "Label116"
        Me.Label116.Text = "05.4"
        Me.Label115.AutoSize = True
        Me.Label115.Name = "Label115"
        Me.Label115.Text = "05.5"
        Me.Label114.AutoSize = True
        Me.Label114.Name = "Label114"
        Me.Label114.Text = "05.6"
        Me.Label106.AutoSize = True
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "05.7"
        Me.Label108.AutoSize = True
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "01.1"
        Me.Label122.AutoSize = True
        Me.Label122.Name = "Label122"
        Me.Label122.Text = "01.2"
        Me.Label121.AutoSize = True
        Me.Label121.Name = "Label121"
        Me.Label121.Text = "01.3"
        Me.Label120.AutoSize = True
        Me.Label120.Name = "Label120"
        Me.Label120.Text = "01.4"
        Me.Label119.AutoSize = True
        Me.Label119.Name = "Label119"
        Me.Label119.Text = "01.5"
        Me.Label118.AutoSize = True
        Me.Label118.Name = "Label118"
        Me.Label118.Text = "01.6"
        Me.Label117.AutoSize = True
        Me.Label117.Name = "Label117"
        Me.Label117.Text = "01.7"
        Me.Label109.AutoSize = True
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "01.8"
        Me.Label110.AutoSize = True
        Me.Label110.Name = "Label110"
        Me.Label110.Text = "01.9"
        Me.Label107.AutoSize = True
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "01.10"
        Me.Label126.AutoSize = True
        Me.Label126.Name = "Label126"
        Me.Label126.Text = "01.11"
        Me.Label127.AutoSize = True
        Me.Label127.Name = "Label127"
        Me.Label127.Text = "01.12"
        Me.Label128.AutoSize = True
        Me.Label128.Name = "Label128"
        Me.Label128.Text = "01.13"
        Me.Label129.AutoSize = True
        Me.Label129.Name = "Label129"
        Me.Label129.Text = "01.14"
        Me.Label130.AutoSize = True
        Me.Label130.Name = "Label130"
        Me.Label130.Text = "01.15"
        Me.Label131.AutoSize = True
        Me.Label131.Name = "Label131"
        Me.Label131.Text = "01.16"
        Me.Label132.AutoSize = True
        Me.Label132.Name = "Label132"
        Me.Label132.Text = "01.17"
        Me.Label133.AutoSize = True
        Me.Label133.Name = "Label133"
        Me.Label133.Text = "01.18"
        Me.Label125.AutoSize = True
        Me.Label125.Name = "Label125"
        Me.Label125.Text = "01.19"
        Me.Label143.AutoSize = True
        Me.Label143.Name = "Label143"
        Me.Label143.Text = "02.1"
        Me.Label142.AutoSize = True
        Me.Label142.Name = "Label142"
        Me.Label142.Text = "02.2"
        Me.Label141.AutoSize = True
        Me.Label141.Name = "Label141"
        Me.Label141.Text = "02.3"
        Me.Label140.AutoSize = True
        Me.Label140.Name = "Label140"
        Me.Label140.Text = "02.4"
        Me.Label139.AutoSize = True
        Me.Label139.Name = "Label139"
        Me.Label139.Text = "02.5"
        Me.Label113.AutoSize = True
        Me.Label113.Name = "Label113"
        Me.Label113.Text = "02.6"
        Me.Label112.AutoSize = True
        Me.Label112.Name = "Label112"
        Me.Label112.Text = "02.7"
        Me.Label111.AutoSize = True
        Me.Label111.Name = "Label111"
        Me.Label111.Text = "02.8"
        Me.Label138.AutoSize = True
        Me.Label138.Name = "Label138"
        Me.Label138.Text = "02.9"
        Me.Label137.AutoSize = True
        Me.Label137.Name = "Label137"
        Me.Label137.Text = "02.10"
        Me.Label136.AutoSize = True
        Me.Label136.Name = "Label136"
        Me.Label136.Text = "02.11"
        Me.Label135.AutoSize = True
        Me.Label135.Name = "Label135"
        Me.Label135.Text = "02.12"
        Me.Label147.AutoSize = True
        Me.Label147.Name = "Label147"
        Me.Label147.Text = "02.13"
        Me.Label148.AutoSize = True
        Me.Label148.Name = "Label148"
        Me.Label148.Text = "02.14"
        Me.Label149.AutoSize = True
        Me.Label149.Name = "Label149"
        Me.Label149.Text = "02.15"
        Me.Label151.AutoSize = True
        Me.Label151.Name = "Label151"
        Me.Label151.Text = "02.16"
        Me.Label152.AutoSize = True
        Me.Label152.Name = "Label152"
        Me.Label152.Text = "02.17"
        Me.Label153.AutoSize = True
        Me.Label153.Name = "Label153"
        Me.Label153.Text = "02.18"
        Me.Label154.AutoSize = True
        Me.Label154.Name = "Label154"
        Me.Label154.Text = "03.1"
        Me.Label155.AutoSize = True
        Me.Label155.Name = "Label155"
        Me.Label155.Text = "03.2"
        Me.Label156.AutoSize = True
        Me.Label156.Name = "Label156"
        Me.Label156.Text = "03.3"
        Me.Label157.AutoSize = True
        Me.Label157.Name = "Label157"
        Me.Label157.Text = "03.4"
        Me.Label134.AutoSize = True
        Me.Label134.Name = "Label134"
        Me.Label134.Text = "03.5"
        Me.Label158.AutoSize = True
        Me.Label158.Name = "Label158"
        Me.Label158.Text = "03.6"
        Me.Label95.AutoSize = True
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "03.7"
        Me.Label98.AutoSize = True
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "03.8"
        Me.Label99.AutoSize = True
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "03.9"
        Me.Label145.AutoSize = True
        Me.Label145.Name = "Label145"
        Me.Label145.Text = "03.10"
        Me.Label146.AutoSize = True
        Me.Label146.Name = "Label146"
        Me.Label146.Text = "03.11"
        Me.Label150.AutoSize = True
        Me.Label150.Name = "Label150"
        Me.Label150.Text = "03.12"
        Me.Label159.AutoSize = True
        Me.Label159.Name = "Label159"
        Me.Label159.Text = "03.13"
        Me.Label160.AutoSize = True
        Me.Label160.Name = "Label160"
        Me.Label160.Text = "03.14"
        Me.Label161.AutoSize = True
        Me.Label161.Name = "Label161"
        Me.Label161.Text = "03.15"
        Me.Label123.AutoSize = True
        Me.Label123.Name = "Label123"
        Me.Label123.Text = "03.16"
        Me.BEM01_1.Name = "BEM01_1"
        Me.BEM01_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_1.TabIndex = 20
        Me.BEM01_2.Name = "BEM01_2"
        Me.BEM01_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_2.TabIndex = 21
        Me.BEM01_3.Name = "BEM01_3"
        Me.BEM01_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_3.TabIndex = 22
        Me.BEM01_4.Name = "BEM01_4"
        Me.BEM01_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_4.TabIndex = 23
        Me.BEM01_5.Name = "BEM01_5"
        Me.BEM01_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_5.TabIndex = 24
        Me.BEM01_6.Name = "BEM01_6"
        Me.BEM01_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_6.TabIndex = 25
        Me.BEM01_7.Name = "BEM01_7"
        Me.BEM01_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_7.TabIndex = 26
        Me.BEM01_8.Name = "BEM01_8"
        Me.BEM01_8.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_8.TabIndex = 27
        Me.BEM01_9.Name = "BEM01_9"
        Me.BEM01_9.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_9.TabIndex = 28
        Me.BEM01_10.Name = "BEM01_10"
        Me.BEM01_10.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_10.TabIndex = 29
        Me.BEM01_11.Name = "BEM01_11"
        Me.BEM01_11.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_11.TabIndex = 30
        Me.BEMC01_12.Name = "BEMC01_12"
        Me.BEMC01_12.Size = New System.Drawing.Size(50, 20)
        Me.BEMC01_12.TabIndex = 31
        Me.BEM01_13.Name = "BEM01_13"
        Me.BEM01_13.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_13.TabIndex = 32
        Me.BEM01_14.Name = "BEM01_14"
        Me.BEM01_14.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_14.TabIndex = 33
        Me.BEM01_15.Name = "BEM01_15"
        Me.BEM01_15.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_15.TabIndex = 34
        Me.BEM01_16.Name = "BEM01_16"
        Me.BEM01_16.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_16.TabIndex = 35
        Me.BEM01_17.Name = "BEM01_17"
        Me.BEM01_17.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_17.TabIndex = 36
        Me.BEM01_18.Name = "BEM01_18"
        Me.BEM01_18.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_18.TabIndex = 37
        Me.BEM01_19.Name = "BEM01_19"
        Me.BEM01_19.Size = New System.Drawing.Size(50, 20)
        Me.BEM01_19.TabIndex = 38
        Me.BEM02_1.Name = "BEM02_1"
        Me.BEM02_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_1.TabIndex = 39
        Me.BEM02_2.Name = "BEM02_2"
        Me.BEM02_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_2.TabIndex = 40
        Me.BEM02_3.Name = "BEM02_3"
        Me.BEM02_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_3.TabIndex = 41
        Me.BEM02_4.Name = "BEM02_4"
        Me.BEM02_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_4.TabIndex = 42
        Me.BEM02_5.Name = "BEM02_5"
        Me.BEM02_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_5.TabIndex = 43
        Me.BEM02_6.Name = "BEM02_6"
        Me.BEM02_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_6.TabIndex = 44
        Me.BEM02_7.Name = "BEM02_7"
        Me.BEM02_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_7.TabIndex = 45
        Me.BEM02_8.Name = "BEM02_8"
        Me.BEM02_8.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_8.TabIndex = 46
        Me.BEM02_9.Name = "BEM02_9"
        Me.BEM02_9.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_9.TabIndex = 47
        Me.BEM02_10.Name = "BEM02_10"
        Me.BEM02_10.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_10.TabIndex = 48
        Me.BEM02_11.Name = "BEM02_11"
        Me.BEM02_11.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_11.TabIndex = 49
        Me.BEM02_12.Name = "BEM02_12"
        Me.BEM02_12.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_12.TabIndex = 50
        Me.BEM02_13.Name = "BEM02_13"
        Me.BEM02_13.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_13.TabIndex = 51
        Me.BEM02_14.Name = "BEM02_14"
        Me.BEM02_14.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_14.TabIndex = 52
        Me.BEM02_15.Name = "BEM02_15"
        Me.BEM02_15.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_15.TabIndex = 53
        Me.BEM02_16.Name = "BEM02_16"
        Me.BEM02_16.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_16.TabIndex = 54
        Me.BEM02_17.Name = "BEM02_17"
        Me.BEM02_17.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_17.TabIndex = 55
        Me.BEM02_18.Name = "BEM02_18"
        Me.BEM02_18.Size = New System.Drawing.Size(50, 20)
        Me.BEM02_18.TabIndex = 56
        Me.BEM03_1.Name = "BEM03_1"
        Me.BEM03_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_1.TabIndex = 57
        Me.BEM03_2.Name = "BEM03_2"
        Me.BEM03_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_2.TabIndex = 58
        Me.BEM03_3.Name = "BEM03_3"
        Me.BEM03_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_3.TabIndex = 59
        Me.BEM03_4.Name = "BEM03_4"
        Me.BEM03_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_4.TabIndex = 60
        Me.BEM03_5.Name = "BEM03_5"
        Me.BEM03_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_5.TabIndex = 61
        Me.BEM03_6.Name = "BEM03_6"
        Me.BEM03_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_6.TabIndex = 62
        Me.BEM03_7.Name = "BEM03_7"
        Me.BEM03_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_7.TabIndex = 63
        Me.BEM03_8.Name = "BEM03_8"
        Me.BEM03_8.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_8.TabIndex = 64
        Me.BEM03_9.Name = "BEM03_9"
        Me.BEM03_9.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_9.TabIndex = 65
        Me.BEM03_10.Name = "BEM03_10"
        Me.BEM03_10.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_10.TabIndex = 66
        Me.BEM03_11.Name = "BEM03_11"
        Me.BEM03_11.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_11.TabIndex = 67
        Me.BEM03_12.Name = "BEM03_12"
        Me.BEM03_12.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_12.TabIndex = 68
        Me.BEM03_13.Name = "BEM03_13"
        Me.BEM03_13.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_13.TabIndex = 69
        Me.BEM03_14.Name = "BEM03_14"
        Me.BEM03_14.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_14.TabIndex = 70
        Me.BEM03_15.Name = "BEM03_15"
        Me.BEM03_15.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_15.TabIndex = 71
        Me.BEM03_16.Name = "BEM03_16"
        Me.BEM03_16.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_16.TabIndex = 72
        Me.BEM03_17.Name = "BEM03_17"
        Me.BEM03_17.Size = New System.Drawing.Size(50, 20)
        Me.BEM03_17.TabIndex = 73
        Me.BEM04_1.Name = "BEM04_1"
        Me.BEM04_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_1.TabIndex = 74
        Me.BEM04_2.Name = "BEM04_2"
        Me.BEM04_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_2.TabIndex = 75
        Me.BEM04_3.Name = "BEM04_3"
        Me.BEM04_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_3.TabIndex = 76
        Me.BEM04_4.Name = "BEM04_4"
        Me.BEM04_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_4.TabIndex = 77
        Me.BEM04_5.Name = "BEM04_5"
        Me.BEM04_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_5.TabIndex = 78
        Me.BEM04_6.Name = "BEM04_6"
        Me.BEM04_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_6.TabIndex = 79
        Me.BEM04_7.Name = "BEM04_7"
        Me.BEM04_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_7.TabIndex = 80
        Me.BEM04_8.Name = "BEM04_8"
        Me.BEM04_8.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_8.TabIndex = 81
        Me.BEM04_9.Name = "BEM04_9"
        Me.BEM04_9.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_9.TabIndex = 82
        Me.BEM04_10.Name = "BEM04_10"
        Me.BEM04_10.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_10.TabIndex = 83
        Me.BEM04_11.Name = "BEM04_11"
        Me.BEM04_11.Size = New System.Drawing.Size(50, 20)
        Me.BEM04_11.TabIndex = 84
        Me.BEM041_1.Name = "BEM041_1"
        Me.BEM041_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_1.TabIndex = 85
        Me.BEM041_2.Name = "BEM041_2"
        Me.BEM041_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_2.TabIndex = 86
        Me.BEM041_3.Name = "BEM041_3"
        Me.BEM041_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_3.TabIndex = 87
        Me.BEM041_4.Name = "BEM041_4"
        Me.BEM041_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_4.TabIndex = 88
        Me.BEM041_5.Name = "BEM041_5"
        Me.BEM041_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_5.TabIndex = 89
        Me.BEM041_6.Name = "BEM041_6"
        Me.BEM041_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_6.TabIndex = 90
        Me.BEM041_7.Name = "BEM041_7"
        Me.BEM041_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_7.TabIndex = 91
        Me.BEM041_8.Name = "BEM041_8"
        Me.BEM041_8.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_8.TabIndex = 92
        Me.BEM041_9.Name = "BEM041_9"
        Me.BEM041_9.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_9.TabIndex = 93
        Me.BEM041_10.Name = "BEM041_10"
        Me.BEM041_10.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_10.TabIndex = 94
        Me.BEM041_11.Name = "BEM041_11"
        Me.BEM041_11.Size = New System.Drawing.Size(50, 20)
        Me.BEM041_11.TabIndex = 95
        Me.BEM042_1.Name = "BEM042_1"
        Me.BEM042_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_1.TabIndex = 96
        Me.BEM042_2.Name = "BEM042_2"
        Me.BEM042_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_2.TabIndex = 97
        Me.BEM042_3.Name = "BEM042_3"
        Me.BEM042_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_3.TabIndex = 98
        Me.BEM042_4.Name = "BEM042_4"
        Me.BEM042_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_4.TabIndex = 99
        Me.BEM042_5.Name = "BEM042_5"
        Me.BEM042_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_5.TabIndex = 100
        Me.BEM042_6.Name = "BEM042_6"
        Me.BEM042_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM042_6.TabIndex = 101
        Me.BEM05_COL1_1.Name = "BEM05_COL1_1"
        Me.BEM05_COL1_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_1.TabIndex = 102
        Me.BEM05_COL2_1.Name = "BEM05_COL2_1"
        Me.BEM05_COL2_1.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_1.TabIndex = 103
        Me.BEM05_COL1_2.Name = "BEM05_COL1_2"
        Me.BEM05_COL1_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_2.TabIndex = 104
        Me.BEM05_COL2_2.Name = "BEM05_COL2_2"
        Me.BEM05_COL2_2.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_2.TabIndex = 105
        Me.BEM05_COL1_3.Name = "BEM05_COL1_3"
        Me.BEM05_COL1_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_3.TabIndex = 106
        Me.BEM05_COL2_3.Name = "BEM05_COL2_3"
        Me.BEM05_COL2_3.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_3.TabIndex = 107
        Me.BEM05_COL1_4.Name = "BEM05_COL1_4"
        Me.BEM05_COL1_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_4.TabIndex = 108
        Me.BEM05_COL2_4.Name = "BEM05_COL2_4"
        Me.BEM05_COL2_4.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_4.TabIndex = 109
        Me.BEM05_COL1_5.Name = "BEM05_COL1_5"
        Me.BEM05_COL1_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_5.TabIndex = 110
        Me.BEM05_COL2_5.Name = "BEM05_COL2_5"
        Me.BEM05_COL2_5.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_5.TabIndex = 111
        Me.BEM05_COL1_6.Name = "BEM05_COL1_6"
        Me.BEM05_COL1_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_6.TabIndex = 112
        Me.BEM05_COL2_6.Name = "BEM05_COL2_6"
        Me.BEM05_COL2_6.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_6.TabIndex = 113
        Me.BEM05_COL1_7.Name = "BEM05_COL1_7"
        Me.BEM05_COL1_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL1_7.TabIndex = 114
        Me.BEM05_COL2_7.Name = "BEM05_COL2_7"
        Me.BEM05_COL2_7.Size = New System.Drawing.Size(50, 20)
        Me.BEM05_COL2_7.TabIndex = 115
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label144, 0, 0)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label144, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label124, 0, 1)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label124, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label102, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label73, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label67, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label61, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label54, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label50, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label44, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label195, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 21)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 0, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 0, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 0, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 0, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 0, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 0, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 0, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 0, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 0, 40)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label30, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 0, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 0, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 0, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 45)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 46)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 0, 47)
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 0, 48)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 0, 49)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 0, 50)
        Me.TableLayoutPanel3.Controls.Add(Me.Label46, 0, 51)
        Me.TableLayoutPanel3.Controls.Add(Me.Label51, 0, 52)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 0, 53)
        Me.TableLayoutPanel3.Controls.Add(Me.Label53, 0, 54)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 0, 55)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 0, 56)
        Me.TableLayoutPanel3.Controls.Add(Me.Label57, 0, 57)
        Me.TableLayoutPanel3.Controls.Add(Me.Label58, 0, 58)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label58, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label60, 0, 59)
        Me.TableLayoutPanel3.Controls.Add(Me.Label62, 0, 60)
        Me.TableLayoutPanel3.Controls.Add(Me.Label63, 0, 61)
        Me.TableLayoutPanel3.Controls.Add(Me.Label64, 0, 62)
        Me.TableLayoutPanel3.Controls.Add(Me.Label65, 0, 63)
        Me.TableLayoutPanel3.Controls.Add(Me.Label66, 0, 64)
        Me.TableLayoutPanel3.Controls.Add(Me.Label68, 0, 65)
        Me.TableLayoutPanel3.Controls.Add(Me.Label69, 0, 66)
        Me.TableLayoutPanel3.Controls.Add(Me.Label70, 0, 67)
        Me.TableLayoutPanel3.Controls.Add(Me.Label71, 0, 68)
        Me.TableLayoutPanel3.Controls.Add(Me.Label72, 0, 69)
        Me.TableLayoutPanel3.Controls.Add(Me.Label74, 0, 70)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label74, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label75, 0, 71)
        Me.TableLayoutPanel3.Controls.Add(Me.Label76, 0, 72)
        Me.TableLayoutPanel3.Controls.Add(Me.Label77, 0, 73)
        Me.TableLayoutPanel3.Controls.Add(Me.Label78, 0, 74)
        Me.TableLayoutPanel3.Controls.Add(Me.Label79, 0, 75)
        Me.TableLayoutPanel3.Controls.Add(Me.Label84, 0, 76)
        Me.TableLayoutPanel3.Controls.Add(Me.Label80, 0, 77)
        Me.TableLayoutPanel3.Controls.Add(Me.Label81, 0, 78)
        Me.TableLayoutPanel3.Controls.Add(Me.Label82, 0, 79)
        Me.TableLayoutPanel3.Controls.Add(Me.Label83, 0, 80)
        Me.TableLayoutPanel3.Controls.Add(Me.Label85, 0, 81)
        Me.TableLayoutPanel3.Controls.Add(Me.Label86, 0, 82)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label86, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label87, 0, 83)
        Me.TableLayoutPanel3.Controls.Add(Me.Label88, 0, 84)
        Me.TableLayoutPanel3.Controls.Add(Me.Label92, 0, 85)
        Me.TableLayoutPanel3.Controls.Add(Me.Label91, 0, 86)
        Me.TableLayoutPanel3.Controls.Add(Me.Label90, 0, 87)
        Me.TableLayoutPanel3.Controls.Add(Me.Label89, 0, 88)
        Me.TableLayoutPanel3.Controls.Add(Me.Label93, 0, 89)
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label93, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label103, 1, 90)
        Me.TableLayoutPanel3.Controls.Add(Me.Label100, 2, 90)
        Me.TableLayoutPanel3.Controls.Add(Me.Label104, 0, 91)
        Me.TableLayoutPanel3.Controls.Add(Me.Label94, 0, 92)
        Me.TableLayoutPanel3.Controls.Add(Me.Label105, 0, 93)
        Me.TableLayoutPanel3.Controls.Add(Me.Label116, 0, 94)
        Me.TableLayoutPanel3.Controls.Add(Me.Label115, 0, 95)
        Me.TableLayoutPanel3.Controls.Add(Me.Label114, 0, 96)
        Me.TableLayoutPanel3.Controls.Add(Me.Label106, 0, 97)
        Me.TableLayoutPanel3.Controls.Add(Me.Label108, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label122, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label121, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label120, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label119, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label118, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label117, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label109, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label110, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label107, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label126, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label127, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label128, 3, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label129, 3, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label130, 3, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label131, 3, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label132, 3, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label133, 3, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label125, 3, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label143, 3, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label142, 3, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label141, 3, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label140, 3, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label139, 3, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label113, 3, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label112, 3, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label111, 3, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label138, 3, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label137, 3, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label136, 3, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label135, 3, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.Label147, 3, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label148, 3, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.Label149, 3, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.Label151, 3, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.Label152, 3, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.Label153, 3, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.Label154, 3, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.Label155, 3, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.Label156, 3, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.Label157, 3, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.Label134, 3, 45)
        Me.TableLayoutPanel3.Controls.Add(Me.Label158, 3, 46)
        Me.TableLayoutPanel3.Controls.Add(Me.Label95, 3, 47)
        Me.TableLayoutPanel3.Controls.Add(Me.Label98, 3, 48)
        Me.TableLayoutPanel3.Controls.Add(Me.Label99, 3, 49)
        Me.TableLayoutPanel3.Controls.Add(Me.Label145, 3, 50)
        Me.TableLayoutPanel3.Controls.Add(Me.Label146, 3, 51)
        Me.TableLayoutPanel3.Controls.Add(Me.Label150, 3, 52)
        Me.TableLayoutPanel3.Controls.Add(Me.Label159, 3, 53)
        Me.TableLayoutPanel3.Controls.Add(Me.Label160, 3, 54)
        Me.TableLayoutPanel3.Controls.Add(Me.Label161, 3, 55)
        Me.TableLayoutPanel3.Controls.Add(Me.Label123, 3, 56)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_2, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_3, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_4, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_5, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_6, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_7, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_8, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_9, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_10, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_11, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.BEMC01_12, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_13, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_14, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_15, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_16, 1, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_17, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_18, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM01_19, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_1, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_2, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_3, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_4, 1, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_5, 1, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_6, 1, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_7, 1, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_8, 1, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_9, 1, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_10, 1, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_11, 1, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_12, 1, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_13, 1, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_14, 1, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_15, 1, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_16, 1, 37)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_17, 1, 38)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM02_18, 1, 39)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_1, 1, 41)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_2, 1, 42)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_3, 1, 43)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_4, 1, 44)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_5, 1, 45)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_6, 1, 46)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_7, 1, 47)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_8, 1, 48)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_9, 1, 49)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_10, 1, 50)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_11, 1, 51)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_12, 1, 52)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_13, 1, 53)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_14, 1, 54)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_15, 1, 55)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_16, 1, 56)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM03_17, 1, 57)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_1, 1, 59)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_2, 1, 60)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_3, 1, 61)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_4, 1, 62)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_5, 1, 63)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_6, 1, 64)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_7, 1, 65)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_8, 1, 66)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_9, 1, 67)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_10, 1, 68)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM04_11, 1, 69)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_1, 1, 71)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_2, 1, 72)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_3, 1, 73)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_4, 1, 74)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_5, 1, 75)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_6, 1, 76)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_7, 1, 77)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_8, 1, 78)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_9, 1, 79)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_10, 1, 80)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM041_11, 1, 81)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_1, 1, 83)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_2, 1, 84)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_3, 1, 85)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_4, 1, 86)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_5, 1, 87)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM042_6, 1, 88)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_1, 1, 91)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_1, 2, 91)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_2, 1, 92)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_2, 2, 92)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_3, 1, 93)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_3, 2, 93)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_4, 1, 94)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_4, 2, 94)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_5, 1, 95)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_5, 2, 95)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_6, 1, 96)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_6, 2, 96)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL1_7, 1, 97)
        Me.TableLayoutPanel3.Controls.Add(Me.BEM05_COL2_7, 2, 97)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBEM"
        Me.Text = "BEmONC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
