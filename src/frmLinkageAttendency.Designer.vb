<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinkageAttendency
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.R_Ufuatiliaji = New System.Windows.Forms.ComboBox()
        Me.R_Dalili = New System.Windows.Forms.ComboBox()
        Me.R_Ufuasi = New System.Windows.Forms.ComboBox()
        Me.R_STI = New System.Windows.Forms.ComboBox()
        Me.dateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.dateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.label30 = New System.Windows.Forms.Label()
        Me.label29 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.R_mkoa = New System.Windows.Forms.TextBox()
        Me.R_Msimamizi = New System.Windows.Forms.TextBox()
        Me.R_Jinakituo = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.R_Wilaya = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.R_Mtoahuduma = New System.Windows.Forms.TextBox()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.R_kata = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.R_Simu = New System.Windows.Forms.TextBox()
        Me.R_Uzito = New System.Windows.Forms.TextBox()
        Me.R_CTCNo = New System.Windows.Forms.TextBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.R_Tarehe = New System.Windows.Forms.DateTimePicker()
        Me.R_M = New System.Windows.Forms.CheckBox()
        Me.R_K = New System.Windows.Forms.CheckBox()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.tableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.R_TB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.D_ARV = New System.Windows.Forms.TextBox()
        Me.D_DawaNyingine = New System.Windows.Forms.TextBox()
        Me.D_mtaa = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.D_CTCNo = New System.Windows.Forms.TextBox()
        Me.D_SimuMteja = New System.Windows.Forms.TextBox()
        Me.D_KataMteja = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.D_Maoni = New System.Windows.Forms.RichTextBox()
        Me.D_kata = New System.Windows.Forms.TextBox()
        Me.D_Msimamizi = New System.Windows.Forms.TextBox()
        Me.D_Cheo = New System.Windows.Forms.TextBox()
        Me.D_Simu = New System.Windows.Forms.TextBox()
        Me.D_Wilaya = New System.Windows.Forms.TextBox()
        Me.D_mkoa = New System.Windows.Forms.TextBox()
        Me.D_Mtoahuduma = New System.Windows.Forms.TextBox()
        Me.D_NaSimu = New System.Windows.Forms.TextBox()
        Me.D_Tarehemkutano = New System.Windows.Forms.TextBox()
        Me.D_Jinakituo = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.tableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1074, 430)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1066, 401)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1066, 401)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(304, 45)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(220, 16)
        Me.label11.TabIndex = 10
        Me.label11.Text = "Jina la Msimamizi wa Kituo cha Afya"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(212, 81)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(50, 16)
        Me.label4.TabIndex = 3
        Me.label4.Text = "Wilaya"
        '
        'R_Ufuatiliaji
        '
        Me.R_Ufuatiliaji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.R_Ufuatiliaji.FormattingEnabled = True
        Me.R_Ufuatiliaji.Items.AddRange(New Object() {"Matibabu ya Kifua Kikuu", "Matibabu ya Magonjwa ya Ngono", "Ufuasi Duni wa Dawa za ARV", "Magonjwa Nyemelezi"})
        Me.R_Ufuatiliaji.Location = New System.Drawing.Point(865, 79)
        Me.R_Ufuatiliaji.Name = "R_Ufuatiliaji"
        Me.R_Ufuatiliaji.Size = New System.Drawing.Size(218, 24)
        Me.R_Ufuatiliaji.TabIndex = 60
        '
        'R_Dalili
        '
        Me.R_Dalili.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.R_Dalili.FormattingEnabled = True
        Me.R_Dalili.Items.AddRange(New Object() {"Macho /Viganja vya Mikono/Mkojo kuwa wa Njano                                                                                       ", "Malengelenge                                                                                                                                                            ", "Ganzi Endelevu                                                                                                                                                         ", "Homa za Mara kwa Mara "})
        Me.R_Dalili.Location = New System.Drawing.Point(745, 79)
        Me.R_Dalili.Name = "R_Dalili"
        Me.R_Dalili.Size = New System.Drawing.Size(111, 24)
        Me.R_Dalili.TabIndex = 61
        '
        'R_Ufuasi
        '
        Me.R_Ufuasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.R_Ufuasi.FormattingEnabled = True
        Me.R_Ufuasi.Items.AddRange(New Object() {"Ndio", "Hapana"})
        Me.R_Ufuasi.Location = New System.Drawing.Point(669, 79)
        Me.R_Ufuasi.Name = "R_Ufuasi"
        Me.R_Ufuasi.Size = New System.Drawing.Size(60, 24)
        Me.R_Ufuasi.TabIndex = 62
        '
        'R_STI
        '
        Me.R_STI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.R_STI.FormattingEnabled = True
        Me.R_STI.Items.AddRange(New Object() {"Ndio", "Hapana"})
        Me.R_STI.Location = New System.Drawing.Point(610, 79)
        Me.R_STI.Name = "R_STI"
        Me.R_STI.Size = New System.Drawing.Size(50, 24)
        Me.R_STI.TabIndex = 63
        '
        'dateTimePicker2
        '
        Me.dateTimePicker2.Location = New System.Drawing.Point(1198, 79)
        Me.dateTimePicker2.Name = "dateTimePicker2"
        Me.dateTimePicker2.Size = New System.Drawing.Size(97, 22)
        Me.dateTimePicker2.TabIndex = 54
        '
        'dateTimePicker3
        '
        Me.dateTimePicker3.Location = New System.Drawing.Point(1092, 79)
        Me.dateTimePicker3.Name = "dateTimePicker3"
        Me.dateTimePicker3.Size = New System.Drawing.Size(91, 22)
        Me.dateTimePicker3.TabIndex = 55
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label30.Location = New System.Drawing.Point(610, 51)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(50, 22)
        Me.label30.TabIndex = 52
        Me.label30.Text = "N/H"
        Me.label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label29.Location = New System.Drawing.Point(551, 51)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(50, 22)
        Me.label29.TabIndex = 51
        Me.label29.Text = "N/H"
        Me.label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label27.Location = New System.Drawing.Point(453, 51)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(20, 22)
        Me.label27.TabIndex = 49
        Me.label27.Text = "Ke"
        Me.label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_mkoa
        '
        Me.R_mkoa.Location = New System.Drawing.Point(43, 78)
        Me.R_mkoa.Name = "R_mkoa"
        Me.R_mkoa.Size = New System.Drawing.Size(122, 22)
        Me.R_mkoa.TabIndex = 25
        '
        'R_Msimamizi
        '
        Me.R_Msimamizi.Location = New System.Drawing.Point(530, 42)
        Me.R_Msimamizi.Name = "R_Msimamizi"
        Me.R_Msimamizi.Size = New System.Drawing.Size(127, 22)
        Me.R_Msimamizi.TabIndex = 21
        '
        'R_Jinakituo
        '
        Me.R_Jinakituo.Location = New System.Drawing.Point(147, 42)
        Me.R_Jinakituo.Name = "R_Jinakituo"
        Me.R_Jinakituo.Size = New System.Drawing.Size(149, 22)
        Me.R_Jinakituo.TabIndex = 20
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(441, 81)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(35, 16)
        Me.label12.TabIndex = 11
        Me.label12.Text = "Kata"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label13.Location = New System.Drawing.Point(3, 3)
        Me.label13.Margin = New System.Windows.Forms.Padding(0)
        Me.label13.Name = "label13"
        Me.tableLayoutPanel1.SetRowSpan(Me.label13, 2)
        Me.label13.Size = New System.Drawing.Size(36, 70)
        Me.label13.TabIndex = 12
        Me.label13.Text = "Na"
        Me.label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label5.Location = New System.Drawing.Point(42, 3)
        Me.label5.Margin = New System.Windows.Forms.Padding(0)
        Me.label5.Name = "label5"
        Me.tableLayoutPanel1.SetRowSpan(Me.label5, 2)
        Me.label5.Size = New System.Drawing.Size(88, 70)
        Me.label5.TabIndex = 4
        Me.label5.Text = "Tarehe "
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label6.Location = New System.Drawing.Point(133, 3)
        Me.label6.Margin = New System.Windows.Forms.Padding(0)
        Me.label6.Name = "label6"
        Me.tableLayoutPanel1.SetRowSpan(Me.label6, 2)
        Me.label6.Size = New System.Drawing.Size(146, 70)
        Me.label6.TabIndex = 5
        Me.label6.Text = "Namba Ya Kadi ya  CTC 1"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label14.Location = New System.Drawing.Point(282, 3)
        Me.label14.Margin = New System.Windows.Forms.Padding(0)
        Me.label14.Name = "label14"
        Me.tableLayoutPanel1.SetRowSpan(Me.label14, 2)
        Me.label14.Size = New System.Drawing.Size(130, 70)
        Me.label14.TabIndex = 13
        Me.label14.Text = "Namba ya Simu ya Mteja"
        Me.label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_Wilaya
        '
        Me.R_Wilaya.Location = New System.Drawing.Point(268, 78)
        Me.R_Wilaya.Name = "R_Wilaya"
        Me.R_Wilaya.Size = New System.Drawing.Size(136, 22)
        Me.R_Wilaya.TabIndex = 26
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(705, 45)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(225, 16)
        Me.label10.TabIndex = 9
        Me.label10.Text = "Jina la Mtoa Huduma Ngazi ya Jamii"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.label7, 2)
        Me.label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label7.Location = New System.Drawing.Point(418, 3)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(55, 45)
        Me.label7.TabIndex = 6
        Me.label7.Text = "Jinsia"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_Mtoahuduma
        '
        Me.R_Mtoahuduma.Location = New System.Drawing.Point(936, 42)
        Me.R_Mtoahuduma.Name = "R_Mtoahuduma"
        Me.R_Mtoahuduma.Size = New System.Drawing.Size(141, 22)
        Me.R_Mtoahuduma.TabIndex = 44
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label15.Location = New System.Drawing.Point(862, 3)
        Me.label15.Margin = New System.Windows.Forms.Padding(0)
        Me.label15.Name = "label15"
        Me.tableLayoutPanel1.SetRowSpan(Me.label15, 2)
        Me.label15.Size = New System.Drawing.Size(224, 70)
        Me.label15.TabIndex = 14
        Me.label15.Text = "Ufuatiliaji Wa Muda Katika Kituo cha Afya (Angalia Kielezo B chini)"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label8.Location = New System.Drawing.Point(479, 3)
        Me.label8.Margin = New System.Windows.Forms.Padding(0)
        Me.label8.Name = "label8"
        Me.tableLayoutPanel1.SetRowSpan(Me.label8, 2)
        Me.label8.Size = New System.Drawing.Size(66, 70)
        Me.label8.TabIndex = 7
        Me.label8.Text = "Uzito"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(551, 3)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(43, 32)
        Me.label17.TabIndex = 16
        Me.label17.Text = "Dalili za TB"
        Me.label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(610, 3)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(49, 32)
        Me.label16.TabIndex = 15
        Me.label16.Text = "Dalili za  STI"
        Me.label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(669, 3)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(65, 45)
        Me.label9.TabIndex = 8
        Me.label9.Text = "Ufuasi Sahihi wa Dawa"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label19.Location = New System.Drawing.Point(742, 3)
        Me.label19.Margin = New System.Windows.Forms.Padding(0)
        Me.label19.Name = "label19"
        Me.tableLayoutPanel1.SetRowSpan(Me.label19, 2)
        Me.label19.Size = New System.Drawing.Size(117, 70)
        Me.label19.TabIndex = 18
        Me.label19.Text = "Dalili za Hatari(Angalia Kielelezo A)"
        Me.label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_kata
        '
        Me.R_kata.Location = New System.Drawing.Point(474, 78)
        Me.R_kata.Name = "R_kata"
        Me.R_kata.Size = New System.Drawing.Size(119, 22)
        Me.R_kata.TabIndex = 27
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(3, 81)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(42, 16)
        Me.label3.TabIndex = 2
        Me.label3.Text = "Mkoa"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label18.Location = New System.Drawing.Point(1089, 3)
        Me.label18.Margin = New System.Windows.Forms.Padding(0)
        Me.label18.Name = "label18"
        Me.tableLayoutPanel1.SetRowSpan(Me.label18, 2)
        Me.label18.Size = New System.Drawing.Size(103, 70)
        Me.label18.TabIndex = 17
        Me.label18.Text = "Tarehe Mteja Aliyorudi katika Kikundi"
        Me.label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(391, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(322, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Fomu ya mahudhurio ya  Kikundi Cha Msaada Cha Jamii"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label20.Location = New System.Drawing.Point(1195, 3)
        Me.label20.Margin = New System.Windows.Forms.Padding(0)
        Me.label20.Name = "label20"
        Me.tableLayoutPanel1.SetRowSpan(Me.label20, 2)
        Me.label20.Size = New System.Drawing.Size(106, 70)
        Me.label20.TabIndex = 19
        Me.label20.Text = "Tarehe Mteja Aliyotoka kabisa katika kikundi"
        Me.label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label21.Location = New System.Drawing.Point(1304, 3)
        Me.label21.Margin = New System.Windows.Forms.Padding(0)
        Me.label21.Name = "label21"
        Me.tableLayoutPanel1.SetRowSpan(Me.label21, 2)
        Me.label21.Size = New System.Drawing.Size(134, 70)
        Me.label21.TabIndex = 20
        Me.label21.Text = "Maoni Kwa Ujumla"
        Me.label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_Simu
        '
        Me.R_Simu.Location = New System.Drawing.Point(285, 79)
        Me.R_Simu.Name = "R_Simu"
        Me.R_Simu.Size = New System.Drawing.Size(124, 22)
        Me.R_Simu.TabIndex = 29
        '
        'R_Uzito
        '
        Me.R_Uzito.Location = New System.Drawing.Point(482, 79)
        Me.R_Uzito.Name = "R_Uzito"
        Me.R_Uzito.Size = New System.Drawing.Size(60, 22)
        Me.R_Uzito.TabIndex = 23
        '
        'R_CTCNo
        '
        Me.R_CTCNo.Location = New System.Drawing.Point(136, 79)
        Me.R_CTCNo.Name = "R_CTCNo"
        Me.R_CTCNo.Size = New System.Drawing.Size(140, 22)
        Me.R_CTCNo.TabIndex = 22
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label22.Location = New System.Drawing.Point(418, 51)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(26, 22)
        Me.label22.TabIndex = 44
        Me.label22.Text = "Me"
        Me.label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label23.Location = New System.Drawing.Point(669, 51)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(67, 22)
        Me.label23.TabIndex = 45
        Me.label23.Text = "N/H"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_Tarehe
        '
        Me.R_Tarehe.Location = New System.Drawing.Point(45, 79)
        Me.R_Tarehe.Name = "R_Tarehe"
        Me.R_Tarehe.Size = New System.Drawing.Size(82, 22)
        Me.R_Tarehe.TabIndex = 53
        '
        'R_M
        '
        Me.R_M.AutoSize = True
        Me.R_M.Location = New System.Drawing.Point(418, 79)
        Me.R_M.Name = "R_M"
        Me.R_M.Size = New System.Drawing.Size(15, 14)
        Me.R_M.TabIndex = 56
        Me.R_M.UseVisualStyleBackColor = True
        '
        'R_K
        '
        Me.R_K.AutoSize = True
        Me.R_K.Location = New System.Drawing.Point(453, 79)
        Me.R_K.Name = "R_K"
        Me.R_K.Size = New System.Drawing.Size(15, 14)
        Me.R_K.TabIndex = 57
        Me.R_K.UseVisualStyleBackColor = True
        '
        'richTextBox1
        '
        Me.richTextBox1.Location = New System.Drawing.Point(1307, 79)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(122, 34)
        Me.richTextBox1.TabIndex = 64
        Me.richTextBox1.Text = ""
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(3, 45)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(138, 16)
        Me.label2.TabIndex = 1
        Me.label2.Text = "Jina La Kituo cha Afya"
        '
        'panel1
        '
        Me.panel1.AutoScroll = True
        Me.panel1.Controls.Add(Me.tableLayoutPanel1)
        Me.panel1.Controls.Add(Me.R_Mtoahuduma)
        Me.panel1.Controls.Add(Me.R_kata)
        Me.panel1.Controls.Add(Me.R_Wilaya)
        Me.panel1.Controls.Add(Me.R_mkoa)
        Me.panel1.Controls.Add(Me.R_Msimamizi)
        Me.panel1.Controls.Add(Me.R_Jinakituo)
        Me.panel1.Controls.Add(Me.label12)
        Me.panel1.Controls.Add(Me.label11)
        Me.panel1.Controls.Add(Me.label10)
        Me.panel1.Controls.Add(Me.label4)
        Me.panel1.Controls.Add(Me.label3)
        Me.panel1.Controls.Add(Me.label2)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panel1.Location = New System.Drawing.Point(3, 3)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(1060, 395)
        Me.panel1.TabIndex = 1
        '
        'tableLayoutPanel1
        '
        Me.tableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tableLayoutPanel1.ColumnCount = 15
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 146.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 224.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.tableLayoutPanel1.Controls.Add(Me.R_Ufuatiliaji, 11, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_Dalili, 10, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_Ufuasi, 9, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_STI, 8, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.dateTimePicker2, 13, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.dateTimePicker3, 12, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.label30, 8, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.label29, 7, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.label27, 5, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.label13, 0, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label5, 1, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label6, 2, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label14, 3, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label7, 4, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label15, 11, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label8, 6, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label17, 7, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label16, 8, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label9, 9, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label19, 10, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label18, 12, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label20, 13, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label21, 14, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.R_Simu, 3, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_Uzito, 6, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_CTCNo, 2, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.label22, 4, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.label23, 9, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.R_Tarehe, 1, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_M, 4, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_K, 5, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.R_TB, 7, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.richTextBox1, 14, 2)
        Me.tableLayoutPanel1.Location = New System.Drawing.Point(21, 128)
        Me.tableLayoutPanel1.Name = "tableLayoutPanel1"
        Me.tableLayoutPanel1.RowCount = 3
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 66.66666!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.tableLayoutPanel1.Size = New System.Drawing.Size(1435, 119)
        Me.tableLayoutPanel1.TabIndex = 45
        '
        'R_TB
        '
        Me.R_TB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.R_TB.FormattingEnabled = True
        Me.R_TB.Items.AddRange(New Object() {"Ndio", "Hapana"})
        Me.R_TB.Location = New System.Drawing.Point(551, 79)
        Me.R_TB.Name = "R_TB"
        Me.R_TB.Size = New System.Drawing.Size(50, 24)
        Me.R_TB.TabIndex = 58
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 152.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 152.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.D_ARV, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.D_DawaNyingine, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.D_mtaa, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.D_CTCNo, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.D_SimuMteja, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.D_KataMteja, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label28, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label31, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label32, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label33, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.D_Maoni, 6, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(17, 212)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(967, 84)
        Me.TableLayoutPanel2.TabIndex = 33
        '
        'D_ARV
        '
        Me.D_ARV.Location = New System.Drawing.Point(595, 46)
        Me.D_ARV.Name = "D_ARV"
        Me.D_ARV.Size = New System.Drawing.Size(94, 21)
        Me.D_ARV.TabIndex = 34
        '
        'D_DawaNyingine
        '
        Me.D_DawaNyingine.Location = New System.Drawing.Point(698, 46)
        Me.D_DawaNyingine.Name = "D_DawaNyingine"
        Me.D_DawaNyingine.Size = New System.Drawing.Size(119, 21)
        Me.D_DawaNyingine.TabIndex = 35
        '
        'D_mtaa
        '
        Me.D_mtaa.Location = New System.Drawing.Point(434, 46)
        Me.D_mtaa.Name = "D_mtaa"
        Me.D_mtaa.Size = New System.Drawing.Size(152, 21)
        Me.D_mtaa.TabIndex = 36
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(6, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(146, 37)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Namba ya Kadi ya CTC 1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D_CTCNo
        '
        Me.D_CTCNo.Location = New System.Drawing.Point(6, 46)
        Me.D_CTCNo.Name = "D_CTCNo"
        Me.D_CTCNo.Size = New System.Drawing.Size(140, 21)
        Me.D_CTCNo.TabIndex = 28
        '
        'D_SimuMteja
        '
        Me.D_SimuMteja.Location = New System.Drawing.Point(161, 46)
        Me.D_SimuMteja.Name = "D_SimuMteja"
        Me.D_SimuMteja.Size = New System.Drawing.Size(146, 21)
        Me.D_SimuMteja.TabIndex = 29
        '
        'D_KataMteja
        '
        Me.D_KataMteja.Location = New System.Drawing.Point(316, 46)
        Me.D_KataMteja.Name = "D_KataMteja"
        Me.D_KataMteja.Size = New System.Drawing.Size(109, 21)
        Me.D_KataMteja.TabIndex = 30
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(161, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(146, 37)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "NAMBA YA SIMU YA MTEJA"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(595, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 37)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "DAWA ZA ARV"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(698, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(121, 37)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "DAWA NYINGINEZO"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(434, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(152, 37)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "MTAA/KIJIJI"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(316, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 37)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "KATA"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(828, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(136, 37)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "MAONI"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D_Maoni
        '
        Me.D_Maoni.Location = New System.Drawing.Point(828, 46)
        Me.D_Maoni.Name = "D_Maoni"
        Me.D_Maoni.Size = New System.Drawing.Size(133, 20)
        Me.D_Maoni.TabIndex = 37
        Me.D_Maoni.Text = ""
        '
        'D_kata
        '
        Me.D_kata.Location = New System.Drawing.Point(515, 90)
        Me.D_kata.Name = "D_kata"
        Me.D_kata.Size = New System.Drawing.Size(100, 21)
        Me.D_kata.TabIndex = 32
        '
        'D_Msimamizi
        '
        Me.D_Msimamizi.Location = New System.Drawing.Point(196, 130)
        Me.D_Msimamizi.Name = "D_Msimamizi"
        Me.D_Msimamizi.Size = New System.Drawing.Size(165, 21)
        Me.D_Msimamizi.TabIndex = 27
        '
        'D_Cheo
        '
        Me.D_Cheo.Location = New System.Drawing.Point(439, 133)
        Me.D_Cheo.Name = "D_Cheo"
        Me.D_Cheo.Size = New System.Drawing.Size(100, 21)
        Me.D_Cheo.TabIndex = 26
        '
        'D_Simu
        '
        Me.D_Simu.Location = New System.Drawing.Point(617, 130)
        Me.D_Simu.Name = "D_Simu"
        Me.D_Simu.Size = New System.Drawing.Size(100, 21)
        Me.D_Simu.TabIndex = 25
        '
        'D_Wilaya
        '
        Me.D_Wilaya.Location = New System.Drawing.Point(298, 90)
        Me.D_Wilaya.Name = "D_Wilaya"
        Me.D_Wilaya.Size = New System.Drawing.Size(125, 21)
        Me.D_Wilaya.TabIndex = 24
        '
        'D_mkoa
        '
        Me.D_mkoa.Location = New System.Drawing.Point(51, 90)
        Me.D_mkoa.Name = "D_mkoa"
        Me.D_mkoa.Size = New System.Drawing.Size(140, 21)
        Me.D_mkoa.TabIndex = 23
        '
        'D_Mtoahuduma
        '
        Me.D_Mtoahuduma.Location = New System.Drawing.Point(251, 172)
        Me.D_Mtoahuduma.Name = "D_Mtoahuduma"
        Me.D_Mtoahuduma.Size = New System.Drawing.Size(172, 21)
        Me.D_Mtoahuduma.TabIndex = 22
        '
        'D_NaSimu
        '
        Me.D_NaSimu.Location = New System.Drawing.Point(554, 172)
        Me.D_NaSimu.Name = "D_NaSimu"
        Me.D_NaSimu.Size = New System.Drawing.Size(132, 21)
        Me.D_NaSimu.TabIndex = 21
        '
        'D_Tarehemkutano
        '
        Me.D_Tarehemkutano.Location = New System.Drawing.Point(856, 169)
        Me.D_Tarehemkutano.Name = "D_Tarehemkutano"
        Me.D_Tarehemkutano.Size = New System.Drawing.Size(122, 21)
        Me.D_Tarehemkutano.TabIndex = 20
        '
        'D_Jinakituo
        '
        Me.D_Jinakituo.Location = New System.Drawing.Point(97, 44)
        Me.D_Jinakituo.Name = "D_Jinakituo"
        Me.D_Jinakituo.Size = New System.Drawing.Size(153, 21)
        Me.D_Jinakituo.TabIndex = 19
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(3, 175)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(231, 15)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "JINA LA MTOA HUDUMA NGAZI YA JAMII"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(448, 175)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 15)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "NAMBA YA SIMU"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(3, 136)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(176, 15)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "JINA LA MSIMAMIZI WA KITUO"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(42, 15)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "MKOA"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(230, 93)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 15)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "WILAYA"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(715, 175)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(135, 15)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "TAREHE YA MKUTANO"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(382, 133)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 15)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "CHEO"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(565, 136)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 15)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "SIMU"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(456, 93)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(36, 15)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "KATA"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(3, 47)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 15)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "JINA LA KITUO"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(333, 13)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(562, 16)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "FOMU YA KUGAWA DAWA ZA ARV KATIKA KIKUNDI CHA MSAADA CHA KIJAMII"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Controls.Add(Me.D_kata)
        Me.Panel2.Controls.Add(Me.D_Msimamizi)
        Me.Panel2.Controls.Add(Me.D_Cheo)
        Me.Panel2.Controls.Add(Me.D_Simu)
        Me.Panel2.Controls.Add(Me.D_Wilaya)
        Me.Panel2.Controls.Add(Me.D_mkoa)
        Me.Panel2.Controls.Add(Me.D_Mtoahuduma)
        Me.Panel2.Controls.Add(Me.D_NaSimu)
        Me.Panel2.Controls.Add(Me.D_Tarehemkutano)
        Me.Panel2.Controls.Add(Me.D_Jinakituo)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(9, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1076, 531)
        Me.Panel2.TabIndex = 1
        '
        'frmLinkageAttendency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1111, 454)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmLinkageAttendency"
        Me.Text = "frmLinkageAttendency"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.tableLayoutPanel1.ResumeLayout(False)
        Me.tableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As Windows.Forms.TabControl
    Friend WithEvents TabPage1 As Windows.Forms.TabPage
    Private WithEvents panel1 As Windows.Forms.Panel
    Private WithEvents tableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Private WithEvents R_Ufuatiliaji As Windows.Forms.ComboBox
    Private WithEvents R_Dalili As Windows.Forms.ComboBox
    Private WithEvents R_Ufuasi As Windows.Forms.ComboBox
    Private WithEvents R_STI As Windows.Forms.ComboBox
    Private WithEvents dateTimePicker2 As Windows.Forms.DateTimePicker
    Private WithEvents dateTimePicker3 As Windows.Forms.DateTimePicker
    Private WithEvents label30 As Windows.Forms.Label
    Private WithEvents label29 As Windows.Forms.Label
    Private WithEvents label27 As Windows.Forms.Label
    Private WithEvents label13 As Windows.Forms.Label
    Private WithEvents label5 As Windows.Forms.Label
    Private WithEvents label6 As Windows.Forms.Label
    Private WithEvents label14 As Windows.Forms.Label
    Private WithEvents label7 As Windows.Forms.Label
    Private WithEvents label15 As Windows.Forms.Label
    Private WithEvents label8 As Windows.Forms.Label
    Private WithEvents label17 As Windows.Forms.Label
    Private WithEvents label16 As Windows.Forms.Label
    Private WithEvents label9 As Windows.Forms.Label
    Private WithEvents label19 As Windows.Forms.Label
    Private WithEvents label18 As Windows.Forms.Label
    Private WithEvents label20 As Windows.Forms.Label
    Private WithEvents label21 As Windows.Forms.Label
    Private WithEvents R_Simu As Windows.Forms.TextBox
    Private WithEvents R_Uzito As Windows.Forms.TextBox
    Private WithEvents R_CTCNo As Windows.Forms.TextBox
    Private WithEvents label22 As Windows.Forms.Label
    Private WithEvents label23 As Windows.Forms.Label
    Private WithEvents R_Tarehe As Windows.Forms.DateTimePicker
    Private WithEvents R_M As Windows.Forms.CheckBox
    Private WithEvents R_K As Windows.Forms.CheckBox
    Private WithEvents R_TB As Windows.Forms.ComboBox
    Private WithEvents richTextBox1 As Windows.Forms.RichTextBox
    Private WithEvents R_Mtoahuduma As Windows.Forms.TextBox
    Private WithEvents R_kata As Windows.Forms.TextBox
    Private WithEvents R_Wilaya As Windows.Forms.TextBox
    Private WithEvents R_mkoa As Windows.Forms.TextBox
    Private WithEvents R_Msimamizi As Windows.Forms.TextBox
    Private WithEvents R_Jinakituo As Windows.Forms.TextBox
    Private WithEvents label12 As Windows.Forms.Label
    Private WithEvents label11 As Windows.Forms.Label
    Private WithEvents label10 As Windows.Forms.Label
    Private WithEvents label4 As Windows.Forms.Label
    Private WithEvents label3 As Windows.Forms.Label
    Private WithEvents label2 As Windows.Forms.Label
    Private WithEvents label1 As Windows.Forms.Label
    Friend WithEvents TabPage2 As Windows.Forms.TabPage
    Private WithEvents Panel2 As Windows.Forms.Panel
    Private WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Private WithEvents D_ARV As Windows.Forms.TextBox
    Private WithEvents D_DawaNyingine As Windows.Forms.TextBox
    Private WithEvents D_mtaa As Windows.Forms.TextBox
    Private WithEvents Label24 As Windows.Forms.Label
    Private WithEvents D_CTCNo As Windows.Forms.TextBox
    Private WithEvents D_SimuMteja As Windows.Forms.TextBox
    Private WithEvents D_KataMteja As Windows.Forms.TextBox
    Private WithEvents Label25 As Windows.Forms.Label
    Private WithEvents Label26 As Windows.Forms.Label
    Private WithEvents Label28 As Windows.Forms.Label
    Private WithEvents Label31 As Windows.Forms.Label
    Private WithEvents Label32 As Windows.Forms.Label
    Private WithEvents Label33 As Windows.Forms.Label
    Private WithEvents D_Maoni As Windows.Forms.RichTextBox
    Private WithEvents D_kata As Windows.Forms.TextBox
    Private WithEvents D_Msimamizi As Windows.Forms.TextBox
    Private WithEvents D_Cheo As Windows.Forms.TextBox
    Private WithEvents D_Simu As Windows.Forms.TextBox
    Private WithEvents D_Wilaya As Windows.Forms.TextBox
    Private WithEvents D_mkoa As Windows.Forms.TextBox
    Private WithEvents D_Mtoahuduma As Windows.Forms.TextBox
    Private WithEvents D_NaSimu As Windows.Forms.TextBox
    Private WithEvents D_Tarehemkutano As Windows.Forms.TextBox
    Private WithEvents D_Jinakituo As Windows.Forms.TextBox
    Private WithEvents Label34 As Windows.Forms.Label
    Private WithEvents Label35 As Windows.Forms.Label
    Private WithEvents Label36 As Windows.Forms.Label
    Private WithEvents Label37 As Windows.Forms.Label
    Private WithEvents Label38 As Windows.Forms.Label
    Private WithEvents Label39 As Windows.Forms.Label
    Private WithEvents Label40 As Windows.Forms.Label
    Private WithEvents Label41 As Windows.Forms.Label
    Private WithEvents Label42 As Windows.Forms.Label
    Private WithEvents Label43 As Windows.Forms.Label
    Private WithEvents Label44 As Windows.Forms.Label
End Class
