Partial Class frmPEP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSn_PEP = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.PEP01_1M = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PEP01_2M = New System.Windows.Forms.TextBox()
        Me.PEP01_2F = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PEP01_U15_M = New System.Windows.Forms.TextBox()
        Me.PEP01_U15_F = New System.Windows.Forms.TextBox()
        Me.PEP01_G15_M = New System.Windows.Forms.TextBox()
        Me.PEP01_G15_F = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PEP01_5M = New System.Windows.Forms.TextBox()
        Me.PEP01_5F = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PEP02_P = New System.Windows.Forms.TextBox()
        Me.PEP02_S = New System.Windows.Forms.TextBox()
        Me.PEP02_H = New System.Windows.Forms.TextBox()
        Me.PEP02_L = New System.Windows.Forms.TextBox()
        Me.PEP02_I = New System.Windows.Forms.TextBox()
        Me.PEP02_O = New System.Windows.Forms.TextBox()
        Me.PEP03_HP = New System.Windows.Forms.TextBox()
        Me.PEP03_HO = New System.Windows.Forms.TextBox()
        Me.PEP03_SN = New System.Windows.Forms.TextBox()
        Me.PEP03_S = New System.Windows.Forms.TextBox()
        Me.PEP03_O = New System.Windows.Forms.TextBox()
        Me.PEP03_TOTAL = New System.Windows.Forms.TextBox()
        Me.PEP04_1 = New System.Windows.Forms.TextBox()
        Me.PEP04_2 = New System.Windows.Forms.TextBox()
        Me.PEP04_3 = New System.Windows.Forms.TextBox()
        Me.PEP04_4 = New System.Windows.Forms.TextBox()
        Me.PEP05_1M = New System.Windows.Forms.TextBox()
        Me.PEP05_1F = New System.Windows.Forms.TextBox()
        Me.PEP05_2M = New System.Windows.Forms.TextBox()
        Me.PEP05_2F = New System.Windows.Forms.TextBox()
        Me.PEP05_U15_M = New System.Windows.Forms.TextBox()
        Me.PEP05_U15_F = New System.Windows.Forms.TextBox()
        Me.PEP05_G15_M = New System.Windows.Forms.TextBox()
        Me.PEP01_1F = New System.Windows.Forms.TextBox()
        Me.PEP05_G15_F = New System.Windows.Forms.TextBox()
        Me.PEP05_5M = New System.Windows.Forms.TextBox()
        Me.PEP05_5F = New System.Windows.Forms.TextBox()
        Me.PEP05_TOTAL_M = New System.Windows.Forms.TextBox()
        Me.PEP05_TOTAL_F = New System.Windows.Forms.TextBox()
        Me.PEP06_1 = New System.Windows.Forms.TextBox()
        Me.PEP06_2 = New System.Windows.Forms.TextBox()
        Me.PEP06_3 = New System.Windows.Forms.TextBox()
        Me.PEP06_4 = New System.Windows.Forms.TextBox()
        Me.PEP06_TOTAL = New System.Windows.Forms.TextBox()
        Me.PEP07_1 = New System.Windows.Forms.TextBox()
        Me.PEP07_2 = New System.Windows.Forms.TextBox()
        Me.PEP07_3 = New System.Windows.Forms.TextBox()
        Me.PEP07_4 = New System.Windows.Forms.TextBox()
        Me.PEP07_TOTAL = New System.Windows.Forms.TextBox()
        Me.PEP01_TOTAL_M = New System.Windows.Forms.TextBox()
        Me.PEP01_TOTAL_F = New System.Windows.Forms.TextBox()
        Me.PEP02_TOTAL = New System.Windows.Forms.TextBox()
        Me.PEP04_TOTAL = New System.Windows.Forms.TextBox()
        Me.PEP02_C = New System.Windows.Forms.TextBox()
        Me.PEP02_N = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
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
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1148, 1970)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 780.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label90, 1, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSn_PEP, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label61, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label57, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_1M, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_2M, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_2F, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_U15_M, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_U15_F, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_G15_M, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_G15_F, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_5M, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_5F, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 2, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 2, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 2, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 2, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label47, 2, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label49, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label50, 2, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label51, 2, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 2, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label59, 2, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label60, 2, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label62, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label63, 1, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label64, 2, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label65, 2, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label66, 4, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label67, 5, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label68, 2, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label69, 3, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label70, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 4, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label72, 3, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label73, 3, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label74, 2, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label75, 2, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label76, 1, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.Label77, 1, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label79, 2, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label80, 2, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label81, 2, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label82, 2, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label83, 1, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label84, 1, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label85, 2, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label86, 2, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label87, 2, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.Label88, 2, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label78, 2, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.Label89, 2, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_P, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_S, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_H, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_L, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_I, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_O, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_HP, 4, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_HO, 4, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_SN, 4, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_S, 4, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_O, 4, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP03_TOTAL, 4, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP04_1, 4, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP04_2, 4, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP04_3, 4, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP04_4, 4, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_1M, 4, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_1F, 5, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_2M, 4, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_2F, 5, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_U15_M, 4, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_U15_F, 5, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_G15_M, 4, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_1F, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_G15_F, 5, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_5M, 4, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_5F, 5, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_TOTAL_M, 4, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP05_TOTAL_F, 5, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP06_1, 4, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP06_2, 4, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP06_3, 4, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP06_4, 4, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP06_TOTAL, 4, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP07_1, 4, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP07_2, 4, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP07_3, 4, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP07_4, 4, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP07_TOTAL, 4, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_TOTAL_M, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP01_TOTAL_F, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_TOTAL, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP04_TOTAL, 4, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_C, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.PEP02_N, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 2, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 110)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 54
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1090, 1753)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label90
        '
        Me.Label90.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label90, 3)
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(4, 1718)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(892, 31)
        Me.Label90.TabIndex = 204
        Me.Label90.Text = "TOTAL"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 4)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 4)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1028, 62)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Indicator"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSn_PEP
        '
        Me.lblSn_PEP.AutoSize = True
        Me.lblSn_PEP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblSn_PEP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSn_PEP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSn_PEP.Location = New System.Drawing.Point(8, 4)
        Me.lblSn_PEP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSn_PEP.Name = "lblSn_PEP"
        Me.lblSn_PEP.Size = New System.Drawing.Size(36, 62)
        Me.lblSn_PEP.TabIndex = 125
        Me.lblSn_PEP.Text = "S/N"
        Me.lblSn_PEP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 662)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 31)
        Me.Label41.TabIndex = 158
        Me.Label41.Text = "3"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(997, 68)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 31)
        Me.Label61.TabIndex = 67
        Me.Label61.Text = "Female"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(54, 101)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(772, 31)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Occupational: Healthcare Workers"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(902, 68)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 31)
        Me.Label57.TabIndex = 63
        Me.Label57.Text = "Male"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PEP01_1M
        '
        Me.PEP01_1M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP01_1M.Location = New System.Drawing.Point(902, 105)
        Me.PEP01_1M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_1M.Name = "PEP01_1M"
        Me.PEP01_1M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_1M.TabIndex = 3501
        Me.PEP01_1M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(54, 134)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(772, 31)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Occupational: Other Occupations"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PEP01_2M
        '
        Me.PEP01_2M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP01_2M.Location = New System.Drawing.Point(902, 138)
        Me.PEP01_2M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_2M.Name = "PEP01_2M"
        Me.PEP01_2M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_2M.TabIndex = 3503
        Me.PEP01_2M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_2F
        '
        Me.PEP01_2F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_2F.Location = New System.Drawing.Point(997, 138)
        Me.PEP01_2F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_2F.Name = "PEP01_2F"
        Me.PEP01_2F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_2F.TabIndex = 3504
        Me.PEP01_2F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(54, 167)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label9, 3)
        Me.Label9.Size = New System.Drawing.Size(772, 97)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "Non - Occupational: Rape / Assault"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.DarkGray
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(832, 167)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 31)
        Me.Label10.TabIndex = 135
        Me.Label10.Text = "Age"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(836, 200)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 31)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "< 15"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(836, 233)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 31)
        Me.Label12.TabIndex = 137
        Me.Label12.Text = "> 15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PEP01_U15_M
        '
        Me.PEP01_U15_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_U15_M.Location = New System.Drawing.Point(902, 204)
        Me.PEP01_U15_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_U15_M.Name = "PEP01_U15_M"
        Me.PEP01_U15_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_U15_M.TabIndex = 3505
        Me.PEP01_U15_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_U15_F
        '
        Me.PEP01_U15_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_U15_F.Location = New System.Drawing.Point(997, 204)
        Me.PEP01_U15_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_U15_F.Name = "PEP01_U15_F"
        Me.PEP01_U15_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_U15_F.TabIndex = 3506
        Me.PEP01_U15_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_G15_M
        '
        Me.PEP01_G15_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_G15_M.Location = New System.Drawing.Point(902, 237)
        Me.PEP01_G15_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_G15_M.Name = "PEP01_G15_M"
        Me.PEP01_G15_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_G15_M.TabIndex = 3507
        Me.PEP01_G15_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_G15_F
        '
        Me.PEP01_G15_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_G15_F.Location = New System.Drawing.Point(997, 237)
        Me.PEP01_G15_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_G15_F.Name = "PEP01_G15_F"
        Me.PEP01_G15_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_G15_F.TabIndex = 3508
        Me.PEP01_G15_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(54, 266)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(838, 31)
        Me.Label13.TabIndex = 142
        Me.Label13.Text = "Non - Occupational: Other"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PEP01_5M
        '
        Me.PEP01_5M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_5M.Location = New System.Drawing.Point(902, 270)
        Me.PEP01_5M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_5M.Name = "PEP01_5M"
        Me.PEP01_5M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_5M.TabIndex = 3509
        Me.PEP01_5M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_5F
        '
        Me.PEP01_5F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_5F.Location = New System.Drawing.Point(997, 270)
        Me.PEP01_5F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_5F.Name = "PEP01_5F"
        Me.PEP01_5F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_5F.TabIndex = 3510
        Me.PEP01_5F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label15, 4)
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(54, 332)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1028, 31)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "Number of persons reporting occupational exposures (by cause) Applies to Healthca" &
    "re workers only"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(54, 365)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(772, 31)
        Me.Label16.TabIndex = 149
        Me.Label16.Text = "C = Clinicians (MOs, AMOs, ADOs, COs, CAs)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(54, 398)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(772, 31)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "N = Nurse/Nurse Assistants"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(54, 431)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(772, 31)
        Me.Label19.TabIndex = 151
        Me.Label19.Text = "P = Pharmacists, Pharmaceutical Assistants"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(54, 464)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(772, 31)
        Me.Label35.TabIndex = 152
        Me.Label35.Text = "L = Lab technologists / technicians / assistants / phlebotomists"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(54, 497)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(772, 31)
        Me.Label36.TabIndex = 153
        Me.Label36.Text = "H = Health attendants (e.g Mortuary, incinerator, Waste handlers)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(54, 530)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(772, 31)
        Me.Label37.TabIndex = 154
        Me.Label37.Text = "I = Interns"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(54, 563)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(772, 31)
        Me.Label38.TabIndex = 155
        Me.Label38.Text = "S = Students (e.g Medical, nursing etc)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(54, 596)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(772, 31)
        Me.Label39.TabIndex = 156
        Me.Label39.Text = "O = Others"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label42, 4)
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(54, 662)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(1028, 31)
        Me.Label42.TabIndex = 159
        Me.Label42.Text = "Number of Healthcare workers reporting occupational exposures (by cause)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(54, 695)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(772, 31)
        Me.Label43.TabIndex = 160
        Me.Label43.Text = "HP = Hollow needles/cannulas (during phlebotomy procedures)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(54, 728)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(772, 31)
        Me.Label44.TabIndex = 161
        Me.Label44.Text = "HO = Hollow needles/cannulas (during other procedures)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(54, 761)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(772, 31)
        Me.Label45.TabIndex = 162
        Me.Label45.Text = "SN = Solid needles"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(54, 794)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(772, 31)
        Me.Label46.TabIndex = 163
        Me.Label46.Text = "S = Splash"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(54, 827)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(772, 31)
        Me.Label47.TabIndex = 164
        Me.Label47.Text = "O = Others"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 893)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 31)
        Me.Label49.TabIndex = 166
        Me.Label49.Text = "4"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label40, 3)
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(4, 629)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(892, 31)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "TOTAL"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label48, 3)
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(4, 860)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(892, 31)
        Me.Label48.TabIndex = 168
        Me.Label48.Text = "TOTAL"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label50, 4)
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(54, 893)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(1028, 31)
        Me.Label50.TabIndex = 170
        Me.Label50.Text = "Number of persons tested for HIV at first visit (by exposure type)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(54, 926)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(772, 31)
        Me.Label51.TabIndex = 171
        Me.Label51.Text = "Occupational: Healthcare Workers"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(54, 959)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(772, 31)
        Me.Label17.TabIndex = 172
        Me.Label17.Text = "Occupational: Other Occupations"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(54, 992)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(772, 31)
        Me.Label59.TabIndex = 173
        Me.Label59.Text = "Non – Occupational: Rape/Assault"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(54, 1025)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(772, 31)
        Me.Label60.TabIndex = 174
        Me.Label60.Text = "Non – Occupational: Other"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label62, 3)
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 1058)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(892, 31)
        Me.Label62.TabIndex = 175
        Me.Label62.Text = "TOTAL"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 1091)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(36, 31)
        Me.Label63.TabIndex = 176
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(54, 1091)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(772, 31)
        Me.Label64.TabIndex = 177
        Me.Label64.Text = "Number of persons provided with post exposure prophylaxis (by exposure type, Age " &
    "and Sex)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(54, 1124)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(772, 31)
        Me.Label65.TabIndex = 178
        Me.Label65.Text = "Occupational: Healthcare Workers"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(902, 1091)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(85, 31)
        Me.Label66.TabIndex = 179
        Me.Label66.Text = "Male"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label67.Location = New System.Drawing.Point(997, 1091)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(85, 31)
        Me.Label67.TabIndex = 180
        Me.Label67.Text = "Female"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(54, 1157)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(772, 31)
        Me.Label68.TabIndex = 181
        Me.Label68.Text = "Occupational: Other occupations"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.DarkGray
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(832, 1190)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 31)
        Me.Label69.TabIndex = 182
        Me.Label69.Text = "Age"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label70, 2)
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(898, 167)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(188, 31)
        Me.Label70.TabIndex = 183
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label71, 2)
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(898, 1190)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(188, 31)
        Me.Label71.TabIndex = 184
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(832, 1223)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 31)
        Me.Label72.TabIndex = 185
        Me.Label72.Text = "< 15"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(832, 1256)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 31)
        Me.Label73.TabIndex = 186
        Me.Label73.Text = "15+"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(50, 1190)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label74, 3)
        Me.Label74.Size = New System.Drawing.Size(780, 97)
        Me.Label74.TabIndex = 187
        Me.Label74.Text = "Non – occupational: Rape/Assault"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(54, 1289)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(772, 31)
        Me.Label75.TabIndex = 188
        Me.Label75.Text = "Non - Occupational: Other"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label76, 3)
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(4, 1322)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(892, 31)
        Me.Label76.TabIndex = 189
        Me.Label76.Text = "TOTAL"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 1355)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(36, 31)
        Me.Label77.TabIndex = 190
        Me.Label77.Text = "6"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(54, 1388)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(772, 31)
        Me.Label79.TabIndex = 192
        Me.Label79.Text = "Occupational: Healthcare Workers"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(54, 1421)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(772, 31)
        Me.Label80.TabIndex = 193
        Me.Label80.Text = "Occupational: Other Occupations"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(54, 1454)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(772, 31)
        Me.Label81.TabIndex = 194
        Me.Label81.Text = "Non – Occupational: Rape/Assault"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(54, 1487)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(772, 31)
        Me.Label82.TabIndex = 195
        Me.Label82.Text = "Non – Occupational: Other"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label83, 3)
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 1520)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(892, 31)
        Me.Label83.TabIndex = 196
        Me.Label83.Text = "TOTAL"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 1553)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(36, 31)
        Me.Label84.TabIndex = 197
        Me.Label84.Text = "7"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label85.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label85, 4)
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(54, 1553)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(1028, 31)
        Me.Label85.TabIndex = 198
        Me.Label85.Text = "Number of persons on HIV PEP (ARVs) who test HIV positive 3 months after exposure " &
    "(by exposure type)"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(54, 1586)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(772, 31)
        Me.Label86.TabIndex = 199
        Me.Label86.Text = "Occupational: Healthcare Workers"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(54, 1619)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(772, 31)
        Me.Label87.TabIndex = 200
        Me.Label87.Text = "Occupational: Other Occupations"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label88, 4)
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(54, 1355)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(1028, 31)
        Me.Label88.TabIndex = 201
        Me.Label88.Text = "Number of persons completing full course of PEP (by exposure type)"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(54, 1652)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(772, 31)
        Me.Label78.TabIndex = 202
        Me.Label78.Text = "Non – Occupational: Rape/Assault"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(54, 1685)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(772, 31)
        Me.Label89.TabIndex = 203
        Me.Label89.Text = "Non – Occupational: Other"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label20, 3)
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 299)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(892, 31)
        Me.Label20.TabIndex = 148
        Me.Label20.Text = "TOTAL"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PEP02_P
        '
        Me.PEP02_P.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_P, 2)
        Me.PEP02_P.Location = New System.Drawing.Point(902, 435)
        Me.PEP02_P.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_P.Name = "PEP02_P"
        Me.PEP02_P.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_P.TabIndex = 3515
        Me.PEP02_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_S
        '
        Me.PEP02_S.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_S, 2)
        Me.PEP02_S.Location = New System.Drawing.Point(902, 567)
        Me.PEP02_S.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_S.Name = "PEP02_S"
        Me.PEP02_S.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_S.TabIndex = 3519
        Me.PEP02_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_H
        '
        Me.PEP02_H.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_H, 2)
        Me.PEP02_H.Location = New System.Drawing.Point(902, 501)
        Me.PEP02_H.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_H.Name = "PEP02_H"
        Me.PEP02_H.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_H.TabIndex = 3517
        Me.PEP02_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_L
        '
        Me.PEP02_L.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_L, 2)
        Me.PEP02_L.Location = New System.Drawing.Point(902, 468)
        Me.PEP02_L.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_L.Name = "PEP02_L"
        Me.PEP02_L.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_L.TabIndex = 3516
        Me.PEP02_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_I
        '
        Me.PEP02_I.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_I, 2)
        Me.PEP02_I.Location = New System.Drawing.Point(902, 534)
        Me.PEP02_I.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_I.Name = "PEP02_I"
        Me.PEP02_I.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_I.TabIndex = 3518
        Me.PEP02_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_O
        '
        Me.PEP02_O.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_O, 2)
        Me.PEP02_O.Location = New System.Drawing.Point(902, 600)
        Me.PEP02_O.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_O.Name = "PEP02_O"
        Me.PEP02_O.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_O.TabIndex = 3520
        Me.PEP02_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_HP
        '
        Me.PEP03_HP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_HP, 2)
        Me.PEP03_HP.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_HP.Location = New System.Drawing.Point(902, 699)
        Me.PEP03_HP.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_HP.Name = "PEP03_HP"
        Me.PEP03_HP.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_HP.TabIndex = 3522
        Me.PEP03_HP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_HO
        '
        Me.PEP03_HO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_HO, 2)
        Me.PEP03_HO.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_HO.Location = New System.Drawing.Point(902, 732)
        Me.PEP03_HO.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_HO.Name = "PEP03_HO"
        Me.PEP03_HO.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_HO.TabIndex = 3523
        Me.PEP03_HO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_SN
        '
        Me.PEP03_SN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_SN, 2)
        Me.PEP03_SN.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_SN.Location = New System.Drawing.Point(902, 765)
        Me.PEP03_SN.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_SN.Name = "PEP03_SN"
        Me.PEP03_SN.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_SN.TabIndex = 3524
        Me.PEP03_SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_S
        '
        Me.PEP03_S.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_S, 2)
        Me.PEP03_S.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_S.Location = New System.Drawing.Point(902, 798)
        Me.PEP03_S.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_S.Name = "PEP03_S"
        Me.PEP03_S.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_S.TabIndex = 3525
        Me.PEP03_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_O
        '
        Me.PEP03_O.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_O, 2)
        Me.PEP03_O.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_O.Location = New System.Drawing.Point(902, 831)
        Me.PEP03_O.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_O.Name = "PEP03_O"
        Me.PEP03_O.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_O.TabIndex = 3526
        Me.PEP03_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP03_TOTAL
        '
        Me.PEP03_TOTAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP03_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP03_TOTAL, 2)
        Me.PEP03_TOTAL.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PEP03_TOTAL.Location = New System.Drawing.Point(902, 864)
        Me.PEP03_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP03_TOTAL.Name = "PEP03_TOTAL"
        Me.PEP03_TOTAL.ReadOnly = True
        Me.PEP03_TOTAL.Size = New System.Drawing.Size(180, 22)
        Me.PEP03_TOTAL.TabIndex = 3527
        Me.PEP03_TOTAL.TabStop = False
        Me.PEP03_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP04_1
        '
        Me.PEP04_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP04_1, 2)
        Me.PEP04_1.Location = New System.Drawing.Point(902, 930)
        Me.PEP04_1.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP04_1.Name = "PEP04_1"
        Me.PEP04_1.Size = New System.Drawing.Size(180, 22)
        Me.PEP04_1.TabIndex = 3528
        Me.PEP04_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP04_2
        '
        Me.PEP04_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP04_2, 2)
        Me.PEP04_2.Location = New System.Drawing.Point(902, 963)
        Me.PEP04_2.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP04_2.Name = "PEP04_2"
        Me.PEP04_2.Size = New System.Drawing.Size(180, 22)
        Me.PEP04_2.TabIndex = 3529
        Me.PEP04_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP04_3
        '
        Me.PEP04_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP04_3, 2)
        Me.PEP04_3.Location = New System.Drawing.Point(902, 996)
        Me.PEP04_3.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP04_3.Name = "PEP04_3"
        Me.PEP04_3.Size = New System.Drawing.Size(180, 22)
        Me.PEP04_3.TabIndex = 3530
        Me.PEP04_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP04_4
        '
        Me.PEP04_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP04_4, 2)
        Me.PEP04_4.Location = New System.Drawing.Point(902, 1029)
        Me.PEP04_4.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP04_4.Name = "PEP04_4"
        Me.PEP04_4.Size = New System.Drawing.Size(180, 22)
        Me.PEP04_4.TabIndex = 3531
        Me.PEP04_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_1M
        '
        Me.PEP05_1M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_1M.Location = New System.Drawing.Point(902, 1128)
        Me.PEP05_1M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_1M.Name = "PEP05_1M"
        Me.PEP05_1M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_1M.TabIndex = 3533
        Me.PEP05_1M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_1F
        '
        Me.PEP05_1F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_1F.Location = New System.Drawing.Point(997, 1128)
        Me.PEP05_1F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_1F.Name = "PEP05_1F"
        Me.PEP05_1F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_1F.TabIndex = 3534
        Me.PEP05_1F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_2M
        '
        Me.PEP05_2M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_2M.Location = New System.Drawing.Point(902, 1161)
        Me.PEP05_2M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_2M.Name = "PEP05_2M"
        Me.PEP05_2M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_2M.TabIndex = 3535
        Me.PEP05_2M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_2F
        '
        Me.PEP05_2F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_2F.Location = New System.Drawing.Point(997, 1161)
        Me.PEP05_2F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_2F.Name = "PEP05_2F"
        Me.PEP05_2F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_2F.TabIndex = 3536
        Me.PEP05_2F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_U15_M
        '
        Me.PEP05_U15_M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_U15_M.Location = New System.Drawing.Point(902, 1227)
        Me.PEP05_U15_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_U15_M.Name = "PEP05_U15_M"
        Me.PEP05_U15_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_U15_M.TabIndex = 3537
        Me.PEP05_U15_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_U15_F
        '
        Me.PEP05_U15_F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_U15_F.Location = New System.Drawing.Point(997, 1227)
        Me.PEP05_U15_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_U15_F.Name = "PEP05_U15_F"
        Me.PEP05_U15_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_U15_F.TabIndex = 3538
        Me.PEP05_U15_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_G15_M
        '
        Me.PEP05_G15_M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_G15_M.Location = New System.Drawing.Point(902, 1260)
        Me.PEP05_G15_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_G15_M.Name = "PEP05_G15_M"
        Me.PEP05_G15_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_G15_M.TabIndex = 3539
        Me.PEP05_G15_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_1F
        '
        Me.PEP01_1F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP01_1F.Location = New System.Drawing.Point(997, 105)
        Me.PEP01_1F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_1F.Name = "PEP01_1F"
        Me.PEP01_1F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_1F.TabIndex = 3502
        Me.PEP01_1F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_G15_F
        '
        Me.PEP05_G15_F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_G15_F.Location = New System.Drawing.Point(997, 1260)
        Me.PEP05_G15_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_G15_F.Name = "PEP05_G15_F"
        Me.PEP05_G15_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_G15_F.TabIndex = 3540
        Me.PEP05_G15_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_5M
        '
        Me.PEP05_5M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_5M.Location = New System.Drawing.Point(902, 1293)
        Me.PEP05_5M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_5M.Name = "PEP05_5M"
        Me.PEP05_5M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_5M.TabIndex = 3541
        Me.PEP05_5M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_5F
        '
        Me.PEP05_5F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_5F.Location = New System.Drawing.Point(997, 1293)
        Me.PEP05_5F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_5F.Name = "PEP05_5F"
        Me.PEP05_5F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_5F.TabIndex = 3542
        Me.PEP05_5F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_TOTAL_M
        '
        Me.PEP05_TOTAL_M.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_TOTAL_M.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PEP05_TOTAL_M.Location = New System.Drawing.Point(902, 1326)
        Me.PEP05_TOTAL_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_TOTAL_M.Name = "PEP05_TOTAL_M"
        Me.PEP05_TOTAL_M.ReadOnly = True
        Me.PEP05_TOTAL_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_TOTAL_M.TabIndex = 3543
        Me.PEP05_TOTAL_M.TabStop = False
        Me.PEP05_TOTAL_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP05_TOTAL_F
        '
        Me.PEP05_TOTAL_F.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP05_TOTAL_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PEP05_TOTAL_F.Location = New System.Drawing.Point(997, 1326)
        Me.PEP05_TOTAL_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP05_TOTAL_F.Name = "PEP05_TOTAL_F"
        Me.PEP05_TOTAL_F.ReadOnly = True
        Me.PEP05_TOTAL_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP05_TOTAL_F.TabIndex = 3544
        Me.PEP05_TOTAL_F.TabStop = False
        Me.PEP05_TOTAL_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP06_1
        '
        Me.PEP06_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP06_1, 2)
        Me.PEP06_1.Location = New System.Drawing.Point(902, 1392)
        Me.PEP06_1.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP06_1.Name = "PEP06_1"
        Me.PEP06_1.Size = New System.Drawing.Size(180, 22)
        Me.PEP06_1.TabIndex = 3545
        Me.PEP06_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP06_2
        '
        Me.PEP06_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP06_2, 2)
        Me.PEP06_2.Location = New System.Drawing.Point(902, 1425)
        Me.PEP06_2.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP06_2.Name = "PEP06_2"
        Me.PEP06_2.Size = New System.Drawing.Size(180, 22)
        Me.PEP06_2.TabIndex = 3546
        Me.PEP06_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP06_3
        '
        Me.PEP06_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP06_3, 2)
        Me.PEP06_3.Location = New System.Drawing.Point(902, 1458)
        Me.PEP06_3.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP06_3.Name = "PEP06_3"
        Me.PEP06_3.Size = New System.Drawing.Size(180, 22)
        Me.PEP06_3.TabIndex = 3547
        Me.PEP06_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP06_4
        '
        Me.PEP06_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP06_4, 2)
        Me.PEP06_4.Location = New System.Drawing.Point(902, 1491)
        Me.PEP06_4.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP06_4.Name = "PEP06_4"
        Me.PEP06_4.Size = New System.Drawing.Size(180, 22)
        Me.PEP06_4.TabIndex = 3548
        Me.PEP06_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP06_TOTAL
        '
        Me.PEP06_TOTAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP06_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP06_TOTAL, 2)
        Me.PEP06_TOTAL.Location = New System.Drawing.Point(902, 1524)
        Me.PEP06_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP06_TOTAL.Name = "PEP06_TOTAL"
        Me.PEP06_TOTAL.ReadOnly = True
        Me.PEP06_TOTAL.Size = New System.Drawing.Size(180, 22)
        Me.PEP06_TOTAL.TabIndex = 3549
        Me.PEP06_TOTAL.TabStop = False
        Me.PEP06_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP07_1
        '
        Me.PEP07_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP07_1, 2)
        Me.PEP07_1.Location = New System.Drawing.Point(902, 1590)
        Me.PEP07_1.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP07_1.Name = "PEP07_1"
        Me.PEP07_1.Size = New System.Drawing.Size(180, 22)
        Me.PEP07_1.TabIndex = 3550
        Me.PEP07_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP07_2
        '
        Me.PEP07_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP07_2, 2)
        Me.PEP07_2.Location = New System.Drawing.Point(902, 1623)
        Me.PEP07_2.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP07_2.Name = "PEP07_2"
        Me.PEP07_2.Size = New System.Drawing.Size(180, 22)
        Me.PEP07_2.TabIndex = 3551
        Me.PEP07_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP07_3
        '
        Me.PEP07_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP07_3, 2)
        Me.PEP07_3.Location = New System.Drawing.Point(902, 1656)
        Me.PEP07_3.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP07_3.Name = "PEP07_3"
        Me.PEP07_3.Size = New System.Drawing.Size(180, 22)
        Me.PEP07_3.TabIndex = 3552
        Me.PEP07_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP07_4
        '
        Me.PEP07_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP07_4, 2)
        Me.PEP07_4.Location = New System.Drawing.Point(902, 1689)
        Me.PEP07_4.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP07_4.Name = "PEP07_4"
        Me.PEP07_4.Size = New System.Drawing.Size(180, 22)
        Me.PEP07_4.TabIndex = 3553
        Me.PEP07_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP07_TOTAL
        '
        Me.PEP07_TOTAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP07_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP07_TOTAL, 2)
        Me.PEP07_TOTAL.Location = New System.Drawing.Point(902, 1722)
        Me.PEP07_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP07_TOTAL.Name = "PEP07_TOTAL"
        Me.PEP07_TOTAL.ReadOnly = True
        Me.PEP07_TOTAL.Size = New System.Drawing.Size(180, 22)
        Me.PEP07_TOTAL.TabIndex = 3554
        Me.PEP07_TOTAL.TabStop = False
        Me.PEP07_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_TOTAL_M
        '
        Me.PEP01_TOTAL_M.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PEP01_TOTAL_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_TOTAL_M.Location = New System.Drawing.Point(902, 303)
        Me.PEP01_TOTAL_M.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_TOTAL_M.Name = "PEP01_TOTAL_M"
        Me.PEP01_TOTAL_M.ReadOnly = True
        Me.PEP01_TOTAL_M.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_TOTAL_M.TabIndex = 3511
        Me.PEP01_TOTAL_M.TabStop = False
        Me.PEP01_TOTAL_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP01_TOTAL_F
        '
        Me.PEP01_TOTAL_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PEP01_TOTAL_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PEP01_TOTAL_F.Location = New System.Drawing.Point(997, 303)
        Me.PEP01_TOTAL_F.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP01_TOTAL_F.Name = "PEP01_TOTAL_F"
        Me.PEP01_TOTAL_F.ReadOnly = True
        Me.PEP01_TOTAL_F.Size = New System.Drawing.Size(85, 22)
        Me.PEP01_TOTAL_F.TabIndex = 3512
        Me.PEP01_TOTAL_F.TabStop = False
        Me.PEP01_TOTAL_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_TOTAL
        '
        Me.PEP02_TOTAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP02_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_TOTAL, 2)
        Me.PEP02_TOTAL.Location = New System.Drawing.Point(902, 633)
        Me.PEP02_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_TOTAL.Name = "PEP02_TOTAL"
        Me.PEP02_TOTAL.ReadOnly = True
        Me.PEP02_TOTAL.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_TOTAL.TabIndex = 3521
        Me.PEP02_TOTAL.TabStop = False
        Me.PEP02_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP04_TOTAL
        '
        Me.PEP04_TOTAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PEP04_TOTAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP04_TOTAL, 2)
        Me.PEP04_TOTAL.Location = New System.Drawing.Point(902, 1062)
        Me.PEP04_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP04_TOTAL.Name = "PEP04_TOTAL"
        Me.PEP04_TOTAL.ReadOnly = True
        Me.PEP04_TOTAL.Size = New System.Drawing.Size(180, 22)
        Me.PEP04_TOTAL.TabIndex = 3532
        Me.PEP04_TOTAL.TabStop = False
        Me.PEP04_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_C
        '
        Me.PEP02_C.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_C, 2)
        Me.PEP02_C.Location = New System.Drawing.Point(902, 369)
        Me.PEP02_C.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_C.Name = "PEP02_C"
        Me.PEP02_C.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_C.TabIndex = 3513
        Me.PEP02_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEP02_N
        '
        Me.PEP02_N.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PEP02_N, 2)
        Me.PEP02_N.Location = New System.Drawing.Point(902, 402)
        Me.PEP02_N.Margin = New System.Windows.Forms.Padding(4)
        Me.PEP02_N.Name = "PEP02_N"
        Me.PEP02_N.Size = New System.Drawing.Size(180, 22)
        Me.PEP02_N.TabIndex = 3514
        Me.PEP02_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 332)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 31)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 68)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 31)
        Me.Label21.TabIndex = 169
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(54, 68)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(772, 31)
        Me.Label22.TabIndex = 251
        Me.Label22.Text = "Number of persons reporting exposures (by exposure type, sex, age)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Location = New System.Drawing.Point(3, 4)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1095, 102)
        Me.Panel3.TabIndex = 176
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(687, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(196, 96)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(97, 26)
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
        Me.ComboYear.Size = New System.Drawing.Size(97, 26)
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
        Me.Label4.Size = New System.Drawing.Size(58, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Quarter"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 1)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 90)
        Me.GroupBox3.TabIndex = 1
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
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 53)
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
        Me.ComboRegion.Location = New System.Drawing.Point(87, 17)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 57)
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
        Me.Label2.Location = New System.Drawing.Point(16, 17)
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
        Me.Label5.Location = New System.Drawing.Point(321, 41)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 18)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Facility"
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(623, 42)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(385, 36)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'frmPEP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1243, 498)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPEP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPEP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
