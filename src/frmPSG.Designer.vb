<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPSG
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PSG7b = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.PSG7a = New System.Windows.Forms.TextBox()
        Me.PSG6c3 = New System.Windows.Forms.TextBox()
        Me.PSG6c2 = New System.Windows.Forms.TextBox()
        Me.PSG6c1 = New System.Windows.Forms.TextBox()
        Me.PSG6b3 = New System.Windows.Forms.TextBox()
        Me.PSG6b2 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.PSG6a3 = New System.Windows.Forms.TextBox()
        Me.PSG6a2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PSG5 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PSG44_3mo = New System.Windows.Forms.TextBox()
        Me.PSG44_2mo = New System.Windows.Forms.TextBox()
        Me.PSG44_1mo = New System.Windows.Forms.TextBox()
        Me.PSG43_3mo = New System.Windows.Forms.TextBox()
        Me.PSG43_2mo = New System.Windows.Forms.TextBox()
        Me.PSG43_1mo = New System.Windows.Forms.TextBox()
        Me.PSG42_3mo = New System.Windows.Forms.TextBox()
        Me.PSG42_2mo = New System.Windows.Forms.TextBox()
        Me.PSG42_1mo = New System.Windows.Forms.TextBox()
        Me.PSG41_3mo = New System.Windows.Forms.TextBox()
        Me.PSG41_2mo = New System.Windows.Forms.TextBox()
        Me.PSG41_1mo = New System.Windows.Forms.TextBox()
        Me.PSG35_3mo = New System.Windows.Forms.TextBox()
        Me.PSG35_2mo = New System.Windows.Forms.TextBox()
        Me.PSG35_1mo = New System.Windows.Forms.TextBox()
        Me.PSG34_3mo = New System.Windows.Forms.TextBox()
        Me.PSG34_2mo = New System.Windows.Forms.TextBox()
        Me.PSG34_1mo = New System.Windows.Forms.TextBox()
        Me.PSG33_3mo = New System.Windows.Forms.TextBox()
        Me.PSG33_2mo = New System.Windows.Forms.TextBox()
        Me.PSG33_1mo = New System.Windows.Forms.TextBox()
        Me.PSG32_3mo = New System.Windows.Forms.TextBox()
        Me.PSG32_2mo = New System.Windows.Forms.TextBox()
        Me.PSG32_1mo = New System.Windows.Forms.TextBox()
        Me.PSG31_3mo = New System.Windows.Forms.TextBox()
        Me.PSG31_2mo = New System.Windows.Forms.TextBox()
        Me.PSG25_3mo = New System.Windows.Forms.TextBox()
        Me.PSG25_2mo = New System.Windows.Forms.TextBox()
        Me.PSG25_1mo = New System.Windows.Forms.TextBox()
        Me.PSG24_3mo = New System.Windows.Forms.TextBox()
        Me.PSG24_2mo = New System.Windows.Forms.TextBox()
        Me.PSG24_1mo = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PSG23_3mo = New System.Windows.Forms.TextBox()
        Me.PSG23_2mo = New System.Windows.Forms.TextBox()
        Me.PSG23_1mo = New System.Windows.Forms.TextBox()
        Me.PSG22_3mo = New System.Windows.Forms.TextBox()
        Me.PSG22_2mo = New System.Windows.Forms.TextBox()
        Me.PSG22_1mo = New System.Windows.Forms.TextBox()
        Me.PSG21_3mo = New System.Windows.Forms.TextBox()
        Me.PSG21_2mo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PSG1 = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PSG21_1mo = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PSG2Total_1mo = New System.Windows.Forms.TextBox()
        Me.PSGTotal_2mo = New System.Windows.Forms.TextBox()
        Me.PSGTotal_3mo = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PSG31_1mo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PSG6a1 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.PSG6b1 = New System.Windows.Forms.TextBox()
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
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1152, 1338)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 867.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PSG7b, 1, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label117, 0, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG7a, 1, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6c3, 1, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6c2, 1, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6c1, 1, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6b3, 1, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6b2, 1, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label110, 0, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label99, 0, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6a3, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6a2, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 0, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG5, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 0, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG44_3mo, 3, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG44_2mo, 2, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG44_1mo, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG43_3mo, 3, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG43_2mo, 2, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG43_1mo, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG42_3mo, 3, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG42_2mo, 2, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG42_1mo, 1, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG41_3mo, 3, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG41_2mo, 2, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG41_1mo, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG35_3mo, 3, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG35_2mo, 2, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG35_1mo, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG34_3mo, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG34_2mo, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG34_1mo, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG33_3mo, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG33_2mo, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG33_1mo, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG32_3mo, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG32_2mo, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG32_1mo, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG31_3mo, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG31_2mo, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG25_3mo, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG25_2mo, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG25_1mo, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG24_3mo, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG24_2mo, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG24_1mo, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG23_3mo, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG23_2mo, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG23_1mo, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG22_3mo, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG22_2mo, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG22_1mo, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG21_3mo, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG21_2mo, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label195, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label196, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label197, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label198, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG21_1mo, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG2Total_1mo, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.PSGTotal_2mo, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.PSGTotal_3mo, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG31_1mo, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 2, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 3, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 0, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label98, 0, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6a1, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label100, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label102, 0, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.Label111, 0, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label112, 0, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label113, 0, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label116, 0, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.PSG6b1, 1, 26)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 111)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 35
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1103, 1168)
        Me.TableLayoutPanel3.TabIndex = 11
        '
        'PSG7b
        '
        Me.PSG7b.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG7b, 3)
        Me.PSG7b.Location = New System.Drawing.Point(875, 1122)
        Me.PSG7b.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG7b.Name = "PSG7b"
        Me.PSG7b.Size = New System.Drawing.Size(215, 22)
        Me.PSG7b.TabIndex = 3758
        Me.PSG7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(2, 1118)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(867, 48)
        Me.Label117.TabIndex = 340
        Me.Label117.Text = "7b. Total Number of PSG Members who had Graduated since the start of PS group"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG7a
        '
        Me.PSG7a.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG7a, 3)
        Me.PSG7a.Location = New System.Drawing.Point(875, 1089)
        Me.PSG7a.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG7a.Name = "PSG7a"
        Me.PSG7a.Size = New System.Drawing.Size(215, 22)
        Me.PSG7a.TabIndex = 3757
        Me.PSG7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6c3
        '
        Me.PSG6c3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6c3, 3)
        Me.PSG6c3.Location = New System.Drawing.Point(875, 1056)
        Me.PSG6c3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6c3.Name = "PSG6c3"
        Me.PSG6c3.Size = New System.Drawing.Size(215, 22)
        Me.PSG6c3.TabIndex = 3756
        Me.PSG6c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6c2
        '
        Me.PSG6c2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6c2, 3)
        Me.PSG6c2.Location = New System.Drawing.Point(875, 1023)
        Me.PSG6c2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6c2.Name = "PSG6c2"
        Me.PSG6c2.Size = New System.Drawing.Size(215, 22)
        Me.PSG6c2.TabIndex = 3755
        Me.PSG6c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6c1
        '
        Me.PSG6c1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6c1, 3)
        Me.PSG6c1.Location = New System.Drawing.Point(875, 990)
        Me.PSG6c1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6c1.Name = "PSG6c1"
        Me.PSG6c1.Size = New System.Drawing.Size(215, 22)
        Me.PSG6c1.TabIndex = 3754
        Me.PSG6c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6b3
        '
        Me.PSG6b3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6b3, 3)
        Me.PSG6b3.Location = New System.Drawing.Point(875, 924)
        Me.PSG6b3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6b3.Name = "PSG6b3"
        Me.PSG6b3.Size = New System.Drawing.Size(215, 22)
        Me.PSG6b3.TabIndex = 3753
        Me.PSG6b3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6b2
        '
        Me.PSG6b2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6b2, 3)
        Me.PSG6b2.Location = New System.Drawing.Point(875, 891)
        Me.PSG6b2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6b2.Name = "PSG6b2"
        Me.PSG6b2.Size = New System.Drawing.Size(215, 22)
        Me.PSG6b2.TabIndex = 3752
        Me.PSG6b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label110, 4)
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(2, 953)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(1092, 31)
        Me.Label110.TabIndex = 324
        Me.Label110.Text = "6c. Total Number of Partners recruited since the start of PS group"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(2, 854)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label99.Size = New System.Drawing.Size(867, 31)
        Me.Label99.TabIndex = 321
        Me.Label99.Text = "6b.1 Cumulative number of PNC from last quarterly report"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG6a3
        '
        Me.PSG6a3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6a3, 3)
        Me.PSG6a3.Location = New System.Drawing.Point(875, 792)
        Me.PSG6a3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6a3.Name = "PSG6a3"
        Me.PSG6a3.Size = New System.Drawing.Size(215, 22)
        Me.PSG6a3.TabIndex = 3750
        Me.PSG6a3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG6a2
        '
        Me.PSG6a2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6a2, 3)
        Me.PSG6a2.Location = New System.Drawing.Point(875, 759)
        Me.PSG6a2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6a2.Name = "PSG6a2"
        Me.PSG6a2.Size = New System.Drawing.Size(215, 22)
        Me.PSG6a2.TabIndex = 3749
        Me.PSG6a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label19, 4)
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 689)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(1092, 31)
        Me.Label19.TabIndex = 312
        Me.Label19.Text = "6a. Number of newly diagnosed HIV infected pregnant women registered in the ANC cl" & _
    "inic for this quarter"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG5
        '
        Me.PSG5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG5, 3)
        Me.PSG5.Location = New System.Drawing.Point(875, 660)
        Me.PSG5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG5.Name = "PSG5"
        Me.PSG5.Size = New System.Drawing.Size(215, 22)
        Me.PSG5.TabIndex = 3747
        Me.PSG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(2, 656)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(867, 31)
        Me.Label18.TabIndex = 310
        Me.Label18.Text = "5. Number of newly diagnosed HIV infected pregnant women registered in the ANC cli" & _
    "nic for this quarter"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG44_3mo
        '
        Me.PSG44_3mo.Location = New System.Drawing.Point(1025, 627)
        Me.PSG44_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG44_3mo.Name = "PSG44_3mo"
        Me.PSG44_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG44_3mo.TabIndex = 3746
        Me.PSG44_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG44_2mo
        '
        Me.PSG44_2mo.Location = New System.Drawing.Point(950, 627)
        Me.PSG44_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG44_2mo.Name = "PSG44_2mo"
        Me.PSG44_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG44_2mo.TabIndex = 3745
        Me.PSG44_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG44_1mo
        '
        Me.PSG44_1mo.Location = New System.Drawing.Point(875, 627)
        Me.PSG44_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG44_1mo.Name = "PSG44_1mo"
        Me.PSG44_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG44_1mo.TabIndex = 3744
        Me.PSG44_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG43_3mo
        '
        Me.PSG43_3mo.Location = New System.Drawing.Point(1025, 594)
        Me.PSG43_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG43_3mo.Name = "PSG43_3mo"
        Me.PSG43_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG43_3mo.TabIndex = 3743
        Me.PSG43_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG43_2mo
        '
        Me.PSG43_2mo.Location = New System.Drawing.Point(950, 594)
        Me.PSG43_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG43_2mo.Name = "PSG43_2mo"
        Me.PSG43_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG43_2mo.TabIndex = 3742
        Me.PSG43_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG43_1mo
        '
        Me.PSG43_1mo.Location = New System.Drawing.Point(875, 594)
        Me.PSG43_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG43_1mo.Name = "PSG43_1mo"
        Me.PSG43_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG43_1mo.TabIndex = 3741
        Me.PSG43_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG42_3mo
        '
        Me.PSG42_3mo.Location = New System.Drawing.Point(1025, 561)
        Me.PSG42_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG42_3mo.Name = "PSG42_3mo"
        Me.PSG42_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG42_3mo.TabIndex = 3740
        Me.PSG42_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG42_2mo
        '
        Me.PSG42_2mo.Location = New System.Drawing.Point(950, 561)
        Me.PSG42_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG42_2mo.Name = "PSG42_2mo"
        Me.PSG42_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG42_2mo.TabIndex = 3739
        Me.PSG42_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG42_1mo
        '
        Me.PSG42_1mo.Location = New System.Drawing.Point(875, 561)
        Me.PSG42_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG42_1mo.Name = "PSG42_1mo"
        Me.PSG42_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG42_1mo.TabIndex = 3738
        Me.PSG42_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG41_3mo
        '
        Me.PSG41_3mo.Location = New System.Drawing.Point(1025, 528)
        Me.PSG41_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG41_3mo.Name = "PSG41_3mo"
        Me.PSG41_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG41_3mo.TabIndex = 3737
        Me.PSG41_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG41_2mo
        '
        Me.PSG41_2mo.Location = New System.Drawing.Point(950, 528)
        Me.PSG41_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG41_2mo.Name = "PSG41_2mo"
        Me.PSG41_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG41_2mo.TabIndex = 3736
        Me.PSG41_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG41_1mo
        '
        Me.PSG41_1mo.Location = New System.Drawing.Point(875, 528)
        Me.PSG41_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG41_1mo.Name = "PSG41_1mo"
        Me.PSG41_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG41_1mo.TabIndex = 3735
        Me.PSG41_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG35_3mo
        '
        Me.PSG35_3mo.Location = New System.Drawing.Point(1025, 462)
        Me.PSG35_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG35_3mo.Name = "PSG35_3mo"
        Me.PSG35_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG35_3mo.TabIndex = 3734
        Me.PSG35_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG35_2mo
        '
        Me.PSG35_2mo.Location = New System.Drawing.Point(950, 462)
        Me.PSG35_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG35_2mo.Name = "PSG35_2mo"
        Me.PSG35_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG35_2mo.TabIndex = 3733
        Me.PSG35_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG35_1mo
        '
        Me.PSG35_1mo.Location = New System.Drawing.Point(875, 462)
        Me.PSG35_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG35_1mo.Name = "PSG35_1mo"
        Me.PSG35_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG35_1mo.TabIndex = 3732
        Me.PSG35_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG34_3mo
        '
        Me.PSG34_3mo.Location = New System.Drawing.Point(1025, 429)
        Me.PSG34_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG34_3mo.Name = "PSG34_3mo"
        Me.PSG34_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG34_3mo.TabIndex = 3731
        Me.PSG34_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG34_2mo
        '
        Me.PSG34_2mo.Location = New System.Drawing.Point(950, 429)
        Me.PSG34_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG34_2mo.Name = "PSG34_2mo"
        Me.PSG34_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG34_2mo.TabIndex = 3730
        Me.PSG34_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG34_1mo
        '
        Me.PSG34_1mo.Location = New System.Drawing.Point(875, 429)
        Me.PSG34_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG34_1mo.Name = "PSG34_1mo"
        Me.PSG34_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG34_1mo.TabIndex = 3729
        Me.PSG34_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG33_3mo
        '
        Me.PSG33_3mo.Location = New System.Drawing.Point(1025, 396)
        Me.PSG33_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG33_3mo.Name = "PSG33_3mo"
        Me.PSG33_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG33_3mo.TabIndex = 3728
        Me.PSG33_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG33_2mo
        '
        Me.PSG33_2mo.Location = New System.Drawing.Point(950, 396)
        Me.PSG33_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG33_2mo.Name = "PSG33_2mo"
        Me.PSG33_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG33_2mo.TabIndex = 3727
        Me.PSG33_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG33_1mo
        '
        Me.PSG33_1mo.Location = New System.Drawing.Point(875, 396)
        Me.PSG33_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG33_1mo.Name = "PSG33_1mo"
        Me.PSG33_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG33_1mo.TabIndex = 3726
        Me.PSG33_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG32_3mo
        '
        Me.PSG32_3mo.Location = New System.Drawing.Point(1025, 363)
        Me.PSG32_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG32_3mo.Name = "PSG32_3mo"
        Me.PSG32_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG32_3mo.TabIndex = 3725
        Me.PSG32_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG32_2mo
        '
        Me.PSG32_2mo.Location = New System.Drawing.Point(950, 363)
        Me.PSG32_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG32_2mo.Name = "PSG32_2mo"
        Me.PSG32_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG32_2mo.TabIndex = 3724
        Me.PSG32_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG32_1mo
        '
        Me.PSG32_1mo.Location = New System.Drawing.Point(875, 363)
        Me.PSG32_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG32_1mo.Name = "PSG32_1mo"
        Me.PSG32_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG32_1mo.TabIndex = 3723
        Me.PSG32_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG31_3mo
        '
        Me.PSG31_3mo.Location = New System.Drawing.Point(1025, 330)
        Me.PSG31_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG31_3mo.Name = "PSG31_3mo"
        Me.PSG31_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG31_3mo.TabIndex = 3722
        Me.PSG31_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG31_2mo
        '
        Me.PSG31_2mo.Location = New System.Drawing.Point(950, 330)
        Me.PSG31_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG31_2mo.Name = "PSG31_2mo"
        Me.PSG31_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG31_2mo.TabIndex = 3721
        Me.PSG31_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG25_3mo
        '
        Me.PSG25_3mo.Location = New System.Drawing.Point(1025, 231)
        Me.PSG25_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG25_3mo.Name = "PSG25_3mo"
        Me.PSG25_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG25_3mo.TabIndex = 3716
        Me.PSG25_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG25_2mo
        '
        Me.PSG25_2mo.Location = New System.Drawing.Point(950, 231)
        Me.PSG25_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG25_2mo.Name = "PSG25_2mo"
        Me.PSG25_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG25_2mo.TabIndex = 3715
        Me.PSG25_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG25_1mo
        '
        Me.PSG25_1mo.Location = New System.Drawing.Point(875, 231)
        Me.PSG25_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG25_1mo.Name = "PSG25_1mo"
        Me.PSG25_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG25_1mo.TabIndex = 3714
        Me.PSG25_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG24_3mo
        '
        Me.PSG24_3mo.Location = New System.Drawing.Point(1025, 198)
        Me.PSG24_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG24_3mo.Name = "PSG24_3mo"
        Me.PSG24_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG24_3mo.TabIndex = 3713
        Me.PSG24_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG24_2mo
        '
        Me.PSG24_2mo.Location = New System.Drawing.Point(950, 198)
        Me.PSG24_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG24_2mo.Name = "PSG24_2mo"
        Me.PSG24_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG24_2mo.TabIndex = 3712
        Me.PSG24_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG24_1mo
        '
        Me.PSG24_1mo.Location = New System.Drawing.Point(875, 198)
        Me.PSG24_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG24_1mo.Name = "PSG24_1mo"
        Me.PSG24_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG24_1mo.TabIndex = 3711
        Me.PSG24_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(2, 194)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(867, 31)
        Me.Label29.TabIndex = 275
        Me.Label29.Text = "2.4 Other support members"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG23_3mo
        '
        Me.PSG23_3mo.Location = New System.Drawing.Point(1025, 165)
        Me.PSG23_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG23_3mo.Name = "PSG23_3mo"
        Me.PSG23_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG23_3mo.TabIndex = 3710
        Me.PSG23_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG23_2mo
        '
        Me.PSG23_2mo.Location = New System.Drawing.Point(950, 165)
        Me.PSG23_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG23_2mo.Name = "PSG23_2mo"
        Me.PSG23_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG23_2mo.TabIndex = 3709
        Me.PSG23_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG23_1mo
        '
        Me.PSG23_1mo.Location = New System.Drawing.Point(875, 165)
        Me.PSG23_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG23_1mo.Name = "PSG23_1mo"
        Me.PSG23_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG23_1mo.TabIndex = 3708
        Me.PSG23_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG22_3mo
        '
        Me.PSG22_3mo.Location = New System.Drawing.Point(1025, 132)
        Me.PSG22_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG22_3mo.Name = "PSG22_3mo"
        Me.PSG22_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG22_3mo.TabIndex = 3707
        Me.PSG22_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG22_2mo
        '
        Me.PSG22_2mo.Location = New System.Drawing.Point(950, 132)
        Me.PSG22_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG22_2mo.Name = "PSG22_2mo"
        Me.PSG22_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG22_2mo.TabIndex = 3706
        Me.PSG22_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG22_1mo
        '
        Me.PSG22_1mo.Location = New System.Drawing.Point(875, 132)
        Me.PSG22_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG22_1mo.Name = "PSG22_1mo"
        Me.PSG22_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG22_1mo.TabIndex = 3705
        Me.PSG22_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG21_3mo
        '
        Me.PSG21_3mo.Location = New System.Drawing.Point(1025, 99)
        Me.PSG21_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG21_3mo.Name = "PSG21_3mo"
        Me.PSG21_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG21_3mo.TabIndex = 3704
        Me.PSG21_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSG21_2mo
        '
        Me.PSG21_2mo.Location = New System.Drawing.Point(950, 99)
        Me.PSG21_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG21_2mo.Name = "PSG21_2mo"
        Me.PSG21_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG21_2mo.TabIndex = 3703
        Me.PSG21_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1021, 62)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 31)
        Me.Label8.TabIndex = 249
        Me.Label8.Text = "3Mo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(946, 62)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 31)
        Me.Label7.TabIndex = 248
        Me.Label7.Text = "2Mo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(867, 25)
        Me.Label27.TabIndex = 242
        Me.Label27.Text = "Indicators"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label25, 3)
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(871, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(223, 25)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Number(s)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PSG1
        '
        Me.PSG1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG1, 3)
        Me.PSG1.Location = New System.Drawing.Point(875, 33)
        Me.PSG1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG1.Name = "PSG1"
        Me.PSG1.Size = New System.Drawing.Size(215, 22)
        Me.PSG1.TabIndex = 3701
        Me.PSG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(2, 29)
        Me.Label195.Margin = New System.Windows.Forms.Padding(0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(867, 31)
        Me.Label195.TabIndex = 2
        Me.Label195.Text = "1. Number of meetings held:"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(2, 62)
        Me.Label196.Margin = New System.Windows.Forms.Padding(0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(867, 31)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "2. Meeting attendance:(Collect from attendance record)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(2, 95)
        Me.Label197.Margin = New System.Windows.Forms.Padding(0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(867, 31)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "2.1 ANC women attending"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(2, 128)
        Me.Label198.Margin = New System.Windows.Forms.Padding(0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(867, 31)
        Me.Label198.TabIndex = 109
        Me.Label198.Text = "2.2 PNC women attending"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 161)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(867, 31)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "2.3 Partners attending  "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(871, 62)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 31)
        Me.Label6.TabIndex = 247
        Me.Label6.Text = "1Mo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PSG21_1mo
        '
        Me.PSG21_1mo.Location = New System.Drawing.Point(875, 99)
        Me.PSG21_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG21_1mo.Name = "PSG21_1mo"
        Me.PSG21_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG21_1mo.TabIndex = 3702
        Me.PSG21_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 260)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(867, 31)
        Me.Label17.TabIndex = 135
        Me.Label17.Text = "Total Attendance:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PSG2Total_1mo
        '
        Me.PSG2Total_1mo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PSG2Total_1mo.Location = New System.Drawing.Point(875, 264)
        Me.PSG2Total_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG2Total_1mo.Name = "PSG2Total_1mo"
        Me.PSG2Total_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG2Total_1mo.TabIndex = 3717
        Me.PSG2Total_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSGTotal_2mo
        '
        Me.PSGTotal_2mo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PSGTotal_2mo.Location = New System.Drawing.Point(950, 264)
        Me.PSGTotal_2mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSGTotal_2mo.Name = "PSGTotal_2mo"
        Me.PSGTotal_2mo.Size = New System.Drawing.Size(59, 22)
        Me.PSGTotal_2mo.TabIndex = 3718
        Me.PSGTotal_2mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PSGTotal_3mo
        '
        Me.PSGTotal_3mo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PSGTotal_3mo.Location = New System.Drawing.Point(1025, 264)
        Me.PSGTotal_3mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSGTotal_3mo.Name = "PSGTotal_3mo"
        Me.PSGTotal_3mo.Size = New System.Drawing.Size(59, 22)
        Me.PSGTotal_3mo.TabIndex = 3719
        Me.PSGTotal_3mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(2, 227)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(867, 31)
        Me.Label56.TabIndex = 276
        Me.Label56.Text = "2.5 Peer Educators"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label24, 4)
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(2, 293)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(1092, 31)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "3. Number of attendees using FP"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG31_1mo
        '
        Me.PSG31_1mo.Location = New System.Drawing.Point(875, 330)
        Me.PSG31_1mo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG31_1mo.Name = "PSG31_1mo"
        Me.PSG31_1mo.Size = New System.Drawing.Size(59, 22)
        Me.PSG31_1mo.TabIndex = 3720
        Me.PSG31_1mo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(2, 326)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(867, 31)
        Me.Label9.TabIndex = 250
        Me.Label9.Text = "3.1 Dual method (condoms plus a modern FP method) "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(2, 359)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label10.Size = New System.Drawing.Size(867, 31)
        Me.Label10.TabIndex = 251
        Me.Label10.Text = "3.2 Condom only"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 392)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label11.Size = New System.Drawing.Size(867, 31)
        Me.Label11.TabIndex = 252
        Me.Label11.Text = "3.3 Modern Family Planning Only (Hormonal, LAM, IUD, Permanent)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 425)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label12.Size = New System.Drawing.Size(867, 31)
        Me.Label12.TabIndex = 253
        Me.Label12.Text = "3.4 Abstinence"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(2, 458)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(867, 31)
        Me.Label13.TabIndex = 254
        Me.Label13.Text = "3.5 Traditional methods/None"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 491)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(867, 31)
        Me.Label14.TabIndex = 255
        Me.Label14.Text = "4. Newly Recruited in one month  (attendance register)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(946, 491)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 31)
        Me.Label21.TabIndex = 257
        Me.Label21.Text = "2Mo"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(2, 524)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(867, 31)
        Me.Label23.TabIndex = 259
        Me.Label23.Text = "4.1 ANC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(2, 557)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(867, 31)
        Me.Label26.TabIndex = 260
        Me.Label26.Text = "4.2 PNC"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(2, 590)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(867, 31)
        Me.Label28.TabIndex = 261
        Me.Label28.Text = "4.3 Partners"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(2, 623)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(867, 31)
        Me.Label15.TabIndex = 297
        Me.Label15.Text = "4.4 Total of new ANC/PNC and Partners"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(871, 491)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 31)
        Me.Label22.TabIndex = 256
        Me.Label22.Text = "1Mo"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1021, 491)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(73, 31)
        Me.Label20.TabIndex = 258
        Me.Label20.Text = "3Mo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(2, 722)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label30.Size = New System.Drawing.Size(867, 31)
        Me.Label30.TabIndex = 313
        Me.Label30.Text = "6a.1 Cumulative number of ANC from last quarterly report"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(2, 755)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label31.Size = New System.Drawing.Size(867, 31)
        Me.Label31.TabIndex = 314
        Me.Label31.Text = "6a.2 Total New ANC recruits this quarter"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(2, 788)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label98.Size = New System.Drawing.Size(867, 31)
        Me.Label98.TabIndex = 315
        Me.Label98.Text = "6a.3 Cumulative  number by end of this quarter"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG6a1
        '
        Me.PSG6a1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6a1, 3)
        Me.PSG6a1.Location = New System.Drawing.Point(875, 726)
        Me.PSG6a1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6a1.Name = "PSG6a1"
        Me.PSG6a1.Size = New System.Drawing.Size(215, 22)
        Me.PSG6a1.TabIndex = 3748
        Me.PSG6a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label100, 4)
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 821)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(1092, 31)
        Me.Label100.TabIndex = 320
        Me.Label100.Text = "6b. Number of newly diagnosed HIV infected pregnant women registered in the ANC cl" & _
    "inic for this quarter"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(2, 887)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label32.Size = New System.Drawing.Size(867, 31)
        Me.Label32.TabIndex = 322
        Me.Label32.Text = "6b.2 Total New PNC recruits this quarter"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(2, 920)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label102.Size = New System.Drawing.Size(867, 31)
        Me.Label102.TabIndex = 323
        Me.Label102.Text = "6b.3 Cumulative  number by end of this quarter"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 986)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label111.Size = New System.Drawing.Size(867, 31)
        Me.Label111.TabIndex = 325
        Me.Label111.Text = "6c.1 Cumulative number of Partners from last quarterly report"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(2, 1019)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label112.Size = New System.Drawing.Size(867, 31)
        Me.Label112.TabIndex = 326
        Me.Label112.Text = "6c.2 Total New Partners recruits this quarter"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(2, 1052)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Label113.Size = New System.Drawing.Size(867, 31)
        Me.Label113.TabIndex = 327
        Me.Label113.Text = "6c.3 Cumulative  number by end of this quarter"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(2, 1085)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(867, 31)
        Me.Label116.TabIndex = 332
        Me.Label116.Text = "7a. Total Number of PSG Members who had Disclosed since the start of PS group"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PSG6b1
        '
        Me.PSG6b1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.PSG6b1, 3)
        Me.PSG6b1.Location = New System.Drawing.Point(875, 858)
        Me.PSG6b1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PSG6b1.Name = "PSG6b1"
        Me.PSG6b1.Size = New System.Drawing.Size(215, 22)
        Me.PSG6b1.TabIndex = 3751
        Me.PSG6b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1102, 102)
        Me.Panel3.TabIndex = 176
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(720, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.ComboQuater.Items.AddRange(New Object() {"Jan-Mar", "Apr-Jun", "Jul-Sep", "Oct-Dec"})
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.Label5.Location = New System.Drawing.Point(343, 41)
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
        Me.txtFacilityID.Location = New System.Drawing.Point(644, 42)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(407, 36)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'frmPSG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1272, 601)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmPSG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPSG"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboQuater As System.Windows.Forms.ComboBox
    Friend WithEvents ComboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDistrictID As System.Windows.Forms.TextBox
    Friend WithEvents txtRegionID As System.Windows.Forms.TextBox
    Friend WithEvents ComboDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents ComboRegion As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFacilityID As System.Windows.Forms.TextBox
    Friend WithEvents ComboFacility As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PSG7b As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents PSG7a As System.Windows.Forms.TextBox
    Friend WithEvents PSG6c3 As System.Windows.Forms.TextBox
    Friend WithEvents PSG6c2 As System.Windows.Forms.TextBox
    Friend WithEvents PSG6c1 As System.Windows.Forms.TextBox
    Friend WithEvents PSG6b3 As System.Windows.Forms.TextBox
    Friend WithEvents PSG6b2 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents PSG6a3 As System.Windows.Forms.TextBox
    Friend WithEvents PSG6a2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PSG5 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PSG44_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG44_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG44_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG43_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG43_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG43_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG42_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG42_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG42_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG41_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG41_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG41_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG35_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG35_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG35_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG34_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG34_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG34_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG33_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG33_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG33_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG32_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG32_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG32_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG31_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG31_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG25_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG25_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG25_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG24_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG24_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG24_1mo As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PSG23_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG23_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG23_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG22_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG22_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG22_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG21_3mo As System.Windows.Forms.TextBox
    Friend WithEvents PSG21_2mo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PSG1 As System.Windows.Forms.TextBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PSG21_1mo As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PSG2Total_1mo As System.Windows.Forms.TextBox
    Friend WithEvents PSGTotal_2mo As System.Windows.Forms.TextBox
    Friend WithEvents PSGTotal_3mo As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PSG31_1mo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents PSG6a1 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents PSG6b1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
