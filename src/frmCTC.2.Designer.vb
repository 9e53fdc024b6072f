Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TVT20to24_Ret = New System.Windows.Forms.TextBox()
        Me.RVT20to24_Ret = New System.Windows.Forms.TextBox()
        Me.Den_F20to24 = New System.Windows.Forms.TextBox()
        Me.Den_M20to24 = New System.Windows.Forms.TextBox()
        Me.RVS20to24_Ret = New System.Windows.Forms.TextBox()
        Me.Num_F20to24 = New System.Windows.Forms.TextBox()
        Me.Num_M20to24 = New System.Windows.Forms.TextBox()
        Me.TVT15to19_Ret = New System.Windows.Forms.TextBox()
        Me.RVT15to19_Ret = New System.Windows.Forms.TextBox()
        Me.Den_F15to19 = New System.Windows.Forms.TextBox()
        Me.Den_M15to19 = New System.Windows.Forms.TextBox()
        Me.RVS15to19_Ret = New System.Windows.Forms.TextBox()
        Me.Num_F15to19 = New System.Windows.Forms.TextBox()
        Me.Num_M15to19 = New System.Windows.Forms.TextBox()
        Me.TVT10to14_Ret = New System.Windows.Forms.TextBox()
        Me.RVT10to14_Ret = New System.Windows.Forms.TextBox()
        Me.Den_F10to14 = New System.Windows.Forms.TextBox()
        Me.Den_M10to14 = New System.Windows.Forms.TextBox()
        Me.RVS10to14_Ret = New System.Windows.Forms.TextBox()
        Me.Num_F10to14 = New System.Windows.Forms.TextBox()
        Me.Num_M10to14 = New System.Windows.Forms.TextBox()
        Me.TVT5to9_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF5to9_Ret = New System.Windows.Forms.TextBox()
        Me.TVTM5to9_Ret = New System.Windows.Forms.TextBox()
        Me.RVT5to9_Ret = New System.Windows.Forms.TextBox()
        Me.Den_F5to9 = New System.Windows.Forms.TextBox()
        Me.Den_M5to9 = New System.Windows.Forms.TextBox()
        Me.RVS5to9_Ret = New System.Windows.Forms.TextBox()
        Me.Num_F5to9 = New System.Windows.Forms.TextBox()
        Me.Num_M5to9 = New System.Windows.Forms.TextBox()
        Me.TVT1to4_Ret = New System.Windows.Forms.TextBox()
        Me.RVT1to4_Ret = New System.Windows.Forms.TextBox()
        Me.Den_F1to4 = New System.Windows.Forms.TextBox()
        Me.Den_M1to4 = New System.Windows.Forms.TextBox()
        Me.RVS1to4_Ret = New System.Windows.Forms.TextBox()
        Me.Num_F1to4 = New System.Windows.Forms.TextBox()
        Me.Num_M1to4 = New System.Windows.Forms.TextBox()
        Me.TVTLT1_Ret = New System.Windows.Forms.TextBox()
        Me.TVTFLT1_Ret = New System.Windows.Forms.TextBox()
        Me.TVTMLT1_Ret = New System.Windows.Forms.TextBox()
        Me.RVTLT1_Ret = New System.Windows.Forms.TextBox()
        Me.Den_FLT1 = New System.Windows.Forms.TextBox()
        Me.Den_MLT1 = New System.Windows.Forms.TextBox()
        Me.RVSLT1_Ret = New System.Windows.Forms.TextBox()
        Me.Num_FLT1 = New System.Windows.Forms.TextBox()
        Me.Num_MLT1 = New System.Windows.Forms.TextBox()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.TVTM25to29_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF25to29_Ret = New System.Windows.Forms.TextBox()
        Me.TVTM20to24_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF20to24_Ret = New System.Windows.Forms.TextBox()
        Me.TVTM15to19_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF15to19_Ret = New System.Windows.Forms.TextBox()
        Me.TVTM10to14_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF10to14_Ret = New System.Windows.Forms.TextBox()
        Me.TVTM1to4_Ret = New System.Windows.Forms.TextBox()
        Me.TVTF1to4_Ret = New System.Windows.Forms.TextBox()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Retention1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.BreastFeed = New System.Windows.Forms.TextBox()
        Me.Pregnant = New System.Windows.Forms.TextBox()
        Me.F20Plus = New System.Windows.Forms.TextBox()
        Me.F15to19 = New System.Windows.Forms.TextBox()
        Me.F5to14 = New System.Windows.Forms.TextBox()
        Me.FLT5 = New System.Windows.Forms.TextBox()
        Me.M20Plus = New System.Windows.Forms.TextBox()
        Me.M15to19 = New System.Windows.Forms.TextBox()
        Me.M5to14 = New System.Windows.Forms.TextBox()
        Me.MLT5 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Den_MLT5 = New System.Windows.Forms.TextBox()
        Me.Num_MLT5 = New System.Windows.Forms.TextBox()
        Me.Den_M5to14 = New System.Windows.Forms.TextBox()
        Me.Num_M5to14 = New System.Windows.Forms.TextBox()
        Me.Den1_M15to19 = New System.Windows.Forms.TextBox()
        Me.Num1_M15to19 = New System.Windows.Forms.TextBox()
        Me.Den_M20Plus = New System.Windows.Forms.TextBox()
        Me.Num_M20Plus = New System.Windows.Forms.TextBox()
        Me.Den_FLT5 = New System.Windows.Forms.TextBox()
        Me.Num_FLT5 = New System.Windows.Forms.TextBox()
        Me.Den_F5to14 = New System.Windows.Forms.TextBox()
        Me.Num_F5to14 = New System.Windows.Forms.TextBox()
        Me.Den1_F15to19 = New System.Windows.Forms.TextBox()
        Me.Num1_F15to19 = New System.Windows.Forms.TextBox()
        Me.Den_F20Plus = New System.Windows.Forms.TextBox()
        Me.Num_F20Plus = New System.Windows.Forms.TextBox()
        Me.Den_Pregnant = New System.Windows.Forms.TextBox()
        Me.Num_Pregnant = New System.Windows.Forms.TextBox()
        Me.Den_BreastFeed = New System.Windows.Forms.TextBox()
        Me.Num_BreastFeed = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Care = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.F50Plus_NFood = New System.Windows.Forms.TextBox()
        Me.F25to49_NFood = New System.Windows.Forms.TextBox()
        Me.F20to24_NFood = New System.Windows.Forms.TextBox()
        Me.F15to19_NFood = New System.Windows.Forms.TextBox()
        Me.F10to14_NFood = New System.Windows.Forms.TextBox()
        Me.F5to9_NFood = New System.Windows.Forms.TextBox()
        Me.F1to4_NFood = New System.Windows.Forms.TextBox()
        Me.FLT1_NFood = New System.Windows.Forms.TextBox()
        Me.M50Plus_NFood = New System.Windows.Forms.TextBox()
        Me.M25to49_NFood = New System.Windows.Forms.TextBox()
        Me.M20to24_NFood = New System.Windows.Forms.TextBox()
        Me.M15to19_NFood = New System.Windows.Forms.TextBox()
        Me.M10to14_NFood = New System.Windows.Forms.TextBox()
        Me.M5to9_NFood = New System.Windows.Forms.TextBox()
        Me.M1to4_NFood = New System.Windows.Forms.TextBox()
        Me.MLT1_NFood = New System.Windows.Forms.TextBox()
        Me.Total_NFood = New System.Windows.Forms.TextBox()
        Me.F50Plus_NManourished = New System.Windows.Forms.TextBox()
        Me.F25to49_NManourished = New System.Windows.Forms.TextBox()
        Me.F20to24_NManourished = New System.Windows.Forms.TextBox()
        Me.F15to19_NManourished = New System.Windows.Forms.TextBox()
        Me.F10to14_NManourished = New System.Windows.Forms.TextBox()
        Me.F5to9_NManourished = New System.Windows.Forms.TextBox()
        Me.F1to4_NManourished = New System.Windows.Forms.TextBox()
        Me.FLT1_NManourished = New System.Windows.Forms.TextBox()
        Me.M50Plus_NManourished = New System.Windows.Forms.TextBox()
        Me.M25to49_NManourished = New System.Windows.Forms.TextBox()
        Me.M20to24_NManourished = New System.Windows.Forms.TextBox()
        Me.M15to19_NManourished = New System.Windows.Forms.TextBox()
        Me.M10to14_NManourished = New System.Windows.Forms.TextBox()
        Me.M5to9_NManourished = New System.Windows.Forms.TextBox()
        Me.M1to4_NManourished = New System.Windows.Forms.TextBox()
        Me.MLT1_NManourished = New System.Windows.Forms.TextBox()
        Me.Total_NManourished = New System.Windows.Forms.TextBox()
        Me.F1to4_NewCare = New System.Windows.Forms.TextBox()
        Me.F5to9_NewCare = New System.Windows.Forms.TextBox()
        Me.MLT1_NewCare = New System.Windows.Forms.TextBox()
        Me.M1to4_NewCare = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.M5to9_NewCare = New System.Windows.Forms.TextBox()
        Me.M10to14_NewCare = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.M15to19_NewCare = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.FLT1_NewCare = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.F15to19_NewCare = New System.Windows.Forms.TextBox()
        Me.F10to14_NewCare = New System.Windows.Forms.TextBox()
        Me.M50Plus_NewCare = New System.Windows.Forms.TextBox()
        Me.M25to49_NewCare = New System.Windows.Forms.TextBox()
        Me.M20to24_NewCare = New System.Windows.Forms.TextBox()
        Me.F20to24_NewCare = New System.Windows.Forms.TextBox()
        Me.F25to49_NewCare = New System.Windows.Forms.TextBox()
        Me.F50Plus_NewCare = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label_14 = New System.Windows.Forms.Label()
        Me.MLT1_NewART = New System.Windows.Forms.TextBox()
        Me.M1to4_NewART = New System.Windows.Forms.TextBox()
        Me.M5to9_NewART = New System.Windows.Forms.TextBox()
        Me.M20to24_NewART = New System.Windows.Forms.TextBox()
        Me.M25to49_NewART = New System.Windows.Forms.TextBox()
        Me.M50Plus_NewART = New System.Windows.Forms.TextBox()
        Me.FLT1_NewART = New System.Windows.Forms.TextBox()
        Me.F5to9_NewART = New System.Windows.Forms.TextBox()
        Me.F1to4_NewART = New System.Windows.Forms.TextBox()
        Me.F10to14_NewART = New System.Windows.Forms.TextBox()
        Me.F15to19_NewART = New System.Windows.Forms.TextBox()
        Me.F20to24_NewART = New System.Windows.Forms.TextBox()
        Me.F25to49_NewART = New System.Windows.Forms.TextBox()
        Me.F50Plus_NewART = New System.Windows.Forms.TextBox()
        Me.M15to19_NewART = New System.Windows.Forms.TextBox()
        Me.M10to14_NewART = New System.Windows.Forms.TextBox()
        Me.M15to19_RecCare = New System.Windows.Forms.TextBox()
        Me.MLT1_RecCare = New System.Windows.Forms.TextBox()
        Me.M1to4_RecCare = New System.Windows.Forms.TextBox()
        Me.M5to9_RecCare = New System.Windows.Forms.TextBox()
        Me.F20to24_RecCare = New System.Windows.Forms.TextBox()
        Me.F15to19_RecCare = New System.Windows.Forms.TextBox()
        Me.F10to14_RecCare = New System.Windows.Forms.TextBox()
        Me.F5to9_RecCare = New System.Windows.Forms.TextBox()
        Me.F1to4_RecCare = New System.Windows.Forms.TextBox()
        Me.FLT1_RecCare = New System.Windows.Forms.TextBox()
        Me.M50Plus_RecCare = New System.Windows.Forms.TextBox()
        Me.M25to49_RecCare = New System.Windows.Forms.TextBox()
        Me.M20to24_RecCare = New System.Windows.Forms.TextBox()
        Me.F25to49_RecCare = New System.Windows.Forms.TextBox()
        Me.M10to14_RecCare = New System.Windows.Forms.TextBox()
        Me.F50Plus_RecCare = New System.Windows.Forms.TextBox()
        Me.F50Plus_TBScreen = New System.Windows.Forms.TextBox()
        Me.F25to49_TBScreen = New System.Windows.Forms.TextBox()
        Me.F20to24_TBScreen = New System.Windows.Forms.TextBox()
        Me.F15to19_TBScreen = New System.Windows.Forms.TextBox()
        Me.F10to14_TBScreen = New System.Windows.Forms.TextBox()
        Me.F5to9_TBScreen = New System.Windows.Forms.TextBox()
        Me.F1to4_TBScreen = New System.Windows.Forms.TextBox()
        Me.FLT1_TBScreen = New System.Windows.Forms.TextBox()
        Me.M50Plus_TBScreen = New System.Windows.Forms.TextBox()
        Me.M25to49_TBScreen = New System.Windows.Forms.TextBox()
        Me.M20to24_TBScreen = New System.Windows.Forms.TextBox()
        Me.M15to19_TBScreen = New System.Windows.Forms.TextBox()
        Me.M10to14_TBScreen = New System.Windows.Forms.TextBox()
        Me.M5to9_TBScreen = New System.Windows.Forms.TextBox()
        Me.M1to4_TBScreen = New System.Windows.Forms.TextBox()
        Me.MLT1_TBScreen = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.F50Plus_IPT = New System.Windows.Forms.TextBox()
        Me.F25to49_IPT = New System.Windows.Forms.TextBox()
        Me.F20to24_IPT = New System.Windows.Forms.TextBox()
        Me.F10to14_IPT = New System.Windows.Forms.TextBox()
        Me.F15to19_IPT = New System.Windows.Forms.TextBox()
        Me.F5to9_IPT = New System.Windows.Forms.TextBox()
        Me.F1to4_IPT = New System.Windows.Forms.TextBox()
        Me.FLT1_IPT = New System.Windows.Forms.TextBox()
        Me.M50Plus_IPT = New System.Windows.Forms.TextBox()
        Me.M25to49_IPT = New System.Windows.Forms.TextBox()
        Me.M20to24_IPT = New System.Windows.Forms.TextBox()
        Me.M15to19_IPT = New System.Windows.Forms.TextBox()
        Me.M10to14_IPT = New System.Windows.Forms.TextBox()
        Me.M5to9_IPT = New System.Windows.Forms.TextBox()
        Me.M1to4_IPT = New System.Windows.Forms.TextBox()
        Me.MLT1_IPT = New System.Windows.Forms.TextBox()
        Me.Total_NewCare = New System.Windows.Forms.TextBox()
        Me.Total_NewART = New System.Windows.Forms.TextBox()
        Me.Total_RecCare = New System.Windows.Forms.TextBox()
        Me.Total_TBScreen = New System.Windows.Forms.TextBox()
        Me.Total_IPT = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Total_NAssess = New System.Windows.Forms.TextBox()
        Me.MLT1_NAssess = New System.Windows.Forms.TextBox()
        Me.M1to4_NAssess = New System.Windows.Forms.TextBox()
        Me.M5to9_NAssess = New System.Windows.Forms.TextBox()
        Me.M10to14_NAssess = New System.Windows.Forms.TextBox()
        Me.M15to19_NAssess = New System.Windows.Forms.TextBox()
        Me.M20to24_NAssess = New System.Windows.Forms.TextBox()
        Me.M25to49_NAssess = New System.Windows.Forms.TextBox()
        Me.M50Plus_NAssess = New System.Windows.Forms.TextBox()
        Me.FLT1_NAssess = New System.Windows.Forms.TextBox()
        Me.F1to4_NAssess = New System.Windows.Forms.TextBox()
        Me.F5to9_NAssess = New System.Windows.Forms.TextBox()
        Me.F10to14_NAssess = New System.Windows.Forms.TextBox()
        Me.F15to19_NAssess = New System.Windows.Forms.TextBox()
        Me.F20to24_NAssess = New System.Windows.Forms.TextBox()
        Me.F25to49_NAssess = New System.Windows.Forms.TextBox()
        Me.F50Plus_NAssess = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.NewCrossSectional.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.CrossSectional.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Cohort.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SAPR.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Retention.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.Retention1.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.Care.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(0, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1494, 1397)
        Me.Panel1.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmdPrint)
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.ComboCTCType)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.txtCTCID)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1058, 83)
        Me.Panel3.TabIndex = 27
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(978, 3)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 37)
        Me.cmdPrint.TabIndex = 23
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(240, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(89, 18)
        Me.Label110.TabIndex = 22
        Me.Label110.Text = "Facility Type"
        '
        'ComboCTCType
        '
        Me.ComboCTCType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCTCType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCTCType.FormattingEnabled = True
        Me.ComboCTCType.Items.AddRange(New Object() {"Main CTC", "Option B+"})
        Me.ComboCTCType.Location = New System.Drawing.Point(332, 10)
        Me.ComboCTCType.Name = "ComboCTCType"
        Me.ComboCTCType.Size = New System.Drawing.Size(149, 26)
        Me.ComboCTCType.TabIndex = 21
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(258, 65)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(72, 17)
        Me.Label102.TabIndex = 20
        Me.Label102.Text = "CTC Code"
        '
        'txtCTCID
        '
        Me.txtCTCID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtCTCID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCTCID.Enabled = False
        Me.txtCTCID.Location = New System.Drawing.Point(319, 64)
        Me.txtCTCID.Name = "txtCTCID"
        Me.txtCTCID.Size = New System.Drawing.Size(48, 15)
        Me.txtCTCID.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(554, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 78)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(63, 18)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(85, 26)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2016", "2015", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(63, 48)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(86, 26)
        Me.ComboYear.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 21)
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
        Me.GroupBox3.Location = New System.Drawing.Point(5, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(231, 73)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(186, 49)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(29, 15)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(186, 21)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(29, 15)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(65, 43)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(121, 26)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(65, 14)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(121, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdCTC2)
        Me.GroupBox1.Location = New System.Drawing.Point(781, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 78)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operation"
        '
        'cmdCTC2
        '
        Me.cmdCTC2.Location = New System.Drawing.Point(9, 23)
        Me.cmdCTC2.Name = "cmdCTC2"
        Me.cmdCTC2.Size = New System.Drawing.Size(102, 49)
        Me.cmdCTC2.TabIndex = 6
        Me.cmdCTC2.Text = "CTC2"
        Me.cmdCTC2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(241, 43)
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
        Me.txtFacilityID.Location = New System.Drawing.Point(485, 44)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(48, 15)
        Me.txtFacilityID.TabIndex = 18
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(307, 39)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(174, 26)
        Me.ComboFacility.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.NewCrossSectional)
        Me.TabControl1.Controls.Add(Me.CrossSectional)
        Me.TabControl1.Controls.Add(Me.Cohort)
        Me.TabControl1.Controls.Add(Me.SAPR)
        Me.TabControl1.Location = New System.Drawing.Point(2, 84)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1485, 1292)
        Me.TabControl1.TabIndex = 23
        '
        'NewCrossSectional
        '
        Me.NewCrossSectional.Controls.Add(Me.TableLayoutPanel13)
        Me.NewCrossSectional.Location = New System.Drawing.Point(4, 28)
        Me.NewCrossSectional.Name = "NewCrossSectional"
        Me.NewCrossSectional.Size = New System.Drawing.Size(1477, 1260)
        Me.NewCrossSectional.TabIndex = 6
        Me.NewCrossSectional.Text = "New Cross Sectional"
        Me.NewCrossSectional.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel13.AutoScroll = True
        Me.TableLayoutPanel13.AutoSize = True
        Me.TableLayoutPanel13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 22
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_28, 18, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_28, 17, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_28, 16, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_28, 15, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_28, 9, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_28, 8, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_28, 7, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_28, 6, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_25, 18, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_25, 17, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_25, 16, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_25, 15, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_25, 9, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_25, 8, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_25, 7, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_25, 6, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_24, 18, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_24, 17, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_24, 16, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_24, 15, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_24, 9, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_24, 8, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_24, 7, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_24, 6, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_211, 18, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_211, 17, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_211, 16, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_211, 15, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_211, 9, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_211, 8, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_211, 7, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_211, 6, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_210, 18, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_210, 17, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_210, 16, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_210, 15, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_210, 9, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_210, 8, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_210, 7, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_210, 6, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_23, 18, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_23, 17, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_23, 16, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_23, 15, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_23, 9, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.Label145, 18, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label144, 17, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label143, 16, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label142, 15, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label141, 9, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label140, 8, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label139, 7, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label138, 6, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_110, 18, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_110, 17, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_110, 16, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_110, 15, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_110, 9, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_110, 8, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_110, 7, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_110, 6, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_19, 18, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_19, 17, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_19, 16, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_19, 15, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_19, 9, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_19, 8, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_19, 7, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_19, 6, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_18, 18, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_18, 17, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_18, 16, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_18, 15, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_18, 9, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_18, 8, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_18, 7, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_18, 6, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_17, 18, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_17, 17, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_17, 16, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_17, 15, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_17, 9, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_17, 8, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_17, 7, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_17, 6, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_111, 18, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_111, 17, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_111, 16, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_111, 15, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_111, 9, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_111, 8, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_111, 7, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_111, 6, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_16, 18, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_16, 17, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_16, 16, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_16, 15, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_16, 9, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_16, 8, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_16, 7, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_16, 6, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_15, 18, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_15, 17, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_15, 16, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_15, 15, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_15, 9, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_15, 8, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_15, 7, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_15, 6, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_14, 18, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_14, 17, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_14, 16, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_14, 15, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_14, 9, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_14, 8, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_14, 7, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_14, 6, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_13, 18, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_13, 17, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_13, 16, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_13, 15, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_13, 9, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_13, 8, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_13, 7, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_13, 6, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_12, 18, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_12, 17, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_12, 16, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_12, 15, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_12, 9, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_12, 8, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_12, 7, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_12, 6, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_11, 18, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_11, 17, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_11, 16, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_11, 15, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_11, 9, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_11, 8, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_11, 7, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_11, 6, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label130, 21, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_28, 21, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.LTFN_34, 1, 30)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_24, 21, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.Label131, 0, 30)
        Me.TableLayoutPanel13.Controls.Add(Me.DeathN_33, 1, 29)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_25, 21, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.Label132, 0, 29)
        Me.TableLayoutPanel13.Controls.Add(Me.TON_32, 1, 28)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_110, 2, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.Label133, 0, 28)
        Me.TableLayoutPanel13.Controls.Add(Me.Label134, 0, 27)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_110, 3, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.StopN_31, 1, 27)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_110, 4, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_110, 5, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_110, 10, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_110, 11, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_110, 12, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.Label135, 0, 26)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_110, 13, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_110, 14, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_110, 19, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_17, 11, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_17, 12, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_17, 13, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_28, 2, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_28, 3, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_28, 4, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_28, 5, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_28, 10, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_28, 11, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_28, 12, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_28, 13, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_28, 14, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_28, 19, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_17, 14, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_17, 19, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_17, 4, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_17, 5, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_17, 10, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_16, 2, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_16, 3, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_16, 4, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_16, 5, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_16, 10, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_24, 19, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_25, 14, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_28, 1, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_25, 13, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_25, 19, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_24, 14, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_24, 13, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_16, 11, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_16, 12, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_25, 12, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_16, 13, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_25, 11, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_28, 20, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_23, 13, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_25, 20, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_24, 20, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_24, 12, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_25, 10, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_16, 14, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_25, 5, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_24, 11, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_21, 14, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_25, 4, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_16, 19, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_24, 10, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_25, 3, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_19, 20, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_24, 5, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_19, 19, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_19, 14, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_25, 1, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_19, 13, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_24, 4, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_19, 12, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_24, 3, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_19, 10, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_24, 2, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_19, 5, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_25, 2, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_19, 4, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_19, 3, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_19, 2, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_24, 1, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_19, 1, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_23, 19, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_18, 20, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_23, 14, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_18, 19, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.Label136, 0, 24)
        Me.TableLayoutPanel13.Controls.Add(Me.Label137, 0, 23)
        Me.TableLayoutPanel13.Controls.Add(Me.Label146, 0, 25)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_18, 14, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_18, 13, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_23, 5, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_23, 10, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_18, 12, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_23, 3, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_23, 12, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_23, 11, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_18, 11, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_23, 2, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_18, 10, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_23, 1, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_18, 5, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_22, 20, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_18, 4, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_22, 19, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_23, 20, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_211, 20, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_18, 3, 11)
    End Sub

End Class
