Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelComments = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Lab = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Lab07 = New System.Windows.Forms.TextBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lab01 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Lab03 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Lab04 = New System.Windows.Forms.TextBox()
        Me.Lab05 = New System.Windows.Forms.TextBox()
        Me.Lab06 = New System.Windows.Forms.TextBox()
        Me.Lab09 = New System.Windows.Forms.TextBox()
        Me.Lab10 = New System.Windows.Forms.TextBox()
        Me.Lab11 = New System.Windows.Forms.TextBox()
        Me.Lab12 = New System.Windows.Forms.TextBox()
        Me.Lab13 = New System.Windows.Forms.TextBox()
        Me.Lab02 = New System.Windows.Forms.TextBox()
        Me.Lab08 = New System.Windows.Forms.TextBox()
        Me.Lab14 = New System.Windows.Forms.TextBox()
        Me.PT = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.PTTB_Pass = New System.Windows.Forms.TextBox()
        Me.PTTB_test = New System.Windows.Forms.TextBox()
        Me.PTCD4_Pass = New System.Windows.Forms.TextBox()
        Me.PTCD4_Test = New System.Windows.Forms.TextBox()
        Me.PTHIV_Pass = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PTHIV_test = New System.Windows.Forms.TextBox()
        Me.ViralLoad = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PerSuppressedTotalSup = New System.Windows.Forms.TextBox()
        Me.RTVTSup = New System.Windows.Forms.TextBox()
        Me.TVTSup = New System.Windows.Forms.TextBox()
        Me.TVTFSup = New System.Windows.Forms.TextBox()
        Me.TVTMSup = New System.Windows.Forms.TextBox()
        Me.RVTSup = New System.Windows.Forms.TextBox()
        Me.RVTFSup = New System.Windows.Forms.TextBox()
        Me.RVTMSup = New System.Windows.Forms.TextBox()
        Me.RTVSSup = New System.Windows.Forms.TextBox()
        Me.TVSSup = New System.Windows.Forms.TextBox()
        Me.TVSFSup = New System.Windows.Forms.TextBox()
        Me.TVSMSup = New System.Windows.Forms.TextBox()
        Me.RVSSup = New System.Windows.Forms.TextBox()
        Me.RVSFSup = New System.Windows.Forms.TextBox()
        Me.RVSMSup = New System.Windows.Forms.TextBox()
        Me.PerSuppressedTotal = New System.Windows.Forms.TextBox()
        Me.RTVTTotal = New System.Windows.Forms.TextBox()
        Me.TVTTotal = New System.Windows.Forms.TextBox()
        Me.TVTFTotal = New System.Windows.Forms.TextBox()
        Me.TVTMTotal = New System.Windows.Forms.TextBox()
        Me.RVTTotal = New System.Windows.Forms.TextBox()
        Me.RVTFTotal = New System.Windows.Forms.TextBox()
        Me.RVTMTotal = New System.Windows.Forms.TextBox()
        Me.RTVSTotal = New System.Windows.Forms.TextBox()
        Me.TVSTotal = New System.Windows.Forms.TextBox()
        Me.TVSFTotal = New System.Windows.Forms.TextBox()
        Me.TVSMTotal = New System.Windows.Forms.TextBox()
        Me.RVSTotal = New System.Windows.Forms.TextBox()
        Me.RVSFTotal = New System.Windows.Forms.TextBox()
        Me.RVSMTotal = New System.Windows.Forms.TextBox()
        Me.SuppressedBFeed = New System.Windows.Forms.TextBox()
        Me.RTVTBFeed_Total = New System.Windows.Forms.TextBox()
        Me.TVTBFeed = New System.Windows.Forms.TextBox()
        Me.TVTFBFeed = New System.Windows.Forms.TextBox()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.RVTBFeed = New System.Windows.Forms.TextBox()
        Me.RVTFBFeed = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.RTVSBFeed_Total = New System.Windows.Forms.TextBox()
        Me.TVSBFeed = New System.Windows.Forms.TextBox()
        Me.TVSFBFeed = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.RVSBfeed = New System.Windows.Forms.TextBox()
        Me.RVSFBfeed = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.SuppressedPreg = New System.Windows.Forms.TextBox()
        Me.RTVTPreg_Total = New System.Windows.Forms.TextBox()
        Me.TVTPreg = New System.Windows.Forms.TextBox()
        Me.TVTFPreg = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.RVTPreg = New System.Windows.Forms.TextBox()
        Me.RVTFPreg = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.RTVSPreg_Total = New System.Windows.Forms.TextBox()
        Me.TVSPreg = New System.Windows.Forms.TextBox()
        Me.TVSFPreg = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.RVSPreg = New System.Windows.Forms.TextBox()
        Me.RVSFPreg = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.Suppressed50Plus = New System.Windows.Forms.TextBox()
        Me.RTVT50Plus_Total = New System.Windows.Forms.TextBox()
        Me.TVT50Plus = New System.Windows.Forms.TextBox()
        Me.TVTF50Plus = New System.Windows.Forms.TextBox()
        Me.TVTM50Plus = New System.Windows.Forms.TextBox()
        Me.RVT50Plus = New System.Windows.Forms.TextBox()
        Me.RVTF50Plus = New System.Windows.Forms.TextBox()
        Me.RVTM50Plus = New System.Windows.Forms.TextBox()
        Me.RTVS50Plus_Total = New System.Windows.Forms.TextBox()
        Me.TVS50Plus = New System.Windows.Forms.TextBox()
        Me.TVSF50Plus = New System.Windows.Forms.TextBox()
        Me.TVSM50Plus = New System.Windows.Forms.TextBox()
        Me.RVS50Plus = New System.Windows.Forms.TextBox()
        Me.RVSF50Plus = New System.Windows.Forms.TextBox()
        Me.RVSM50Plus = New System.Windows.Forms.TextBox()
        Me.Suppressed45to49 = New System.Windows.Forms.TextBox()
        Me.RTVT45to49_Total = New System.Windows.Forms.TextBox()
        Me.TVT45to49 = New System.Windows.Forms.TextBox()
        Me.TVTF45to49 = New System.Windows.Forms.TextBox()
        Me.TVTM45to49 = New System.Windows.Forms.TextBox()
        Me.RVT45to49 = New System.Windows.Forms.TextBox()
        Me.RVTF45to49 = New System.Windows.Forms.TextBox()
        Me.RVTM45to49 = New System.Windows.Forms.TextBox()
        Me.RTVS45to49_Total = New System.Windows.Forms.TextBox()
        Me.TVS45to49 = New System.Windows.Forms.TextBox()
        Me.TVSF45to49 = New System.Windows.Forms.TextBox()
        Me.TVSM45to49 = New System.Windows.Forms.TextBox()
        Me.RVS45to49 = New System.Windows.Forms.TextBox()
        Me.RVSF45to49 = New System.Windows.Forms.TextBox()
        Me.RVSM45to49 = New System.Windows.Forms.TextBox()
        Me.Suppressed40to44 = New System.Windows.Forms.TextBox()
        Me.RTVT40to44_Total = New System.Windows.Forms.TextBox()
        Me.TVT40to44 = New System.Windows.Forms.TextBox()
        Me.TVTF40to44 = New System.Windows.Forms.TextBox()
        Me.TVTM40to44 = New System.Windows.Forms.TextBox()
        Me.RVT40to44 = New System.Windows.Forms.TextBox()
        Me.RVTF40to44 = New System.Windows.Forms.TextBox()
        Me.RVTM40to44 = New System.Windows.Forms.TextBox()
        Me.RTVS40to44_Total = New System.Windows.Forms.TextBox()
        Me.TVS40to44 = New System.Windows.Forms.TextBox()
        Me.TVSF40to44 = New System.Windows.Forms.TextBox()
        Me.TVSM40to44 = New System.Windows.Forms.TextBox()
        Me.RVS40to44 = New System.Windows.Forms.TextBox()
        Me.RVSF40to44 = New System.Windows.Forms.TextBox()
        Me.RVSM40to44 = New System.Windows.Forms.TextBox()
        Me.Suppressed35to39 = New System.Windows.Forms.TextBox()
        Me.RTVT35to39_Total = New System.Windows.Forms.TextBox()
        Me.TVT35to39 = New System.Windows.Forms.TextBox()
        Me.TVTF35to39 = New System.Windows.Forms.TextBox()
        Me.TVTM35to39 = New System.Windows.Forms.TextBox()
        Me.RVT35to39 = New System.Windows.Forms.TextBox()
        Me.RVTF35to39 = New System.Windows.Forms.TextBox()
        Me.RVTM35to39 = New System.Windows.Forms.TextBox()
        Me.RTVS35to39_Total = New System.Windows.Forms.TextBox()
        Me.TVS35to39 = New System.Windows.Forms.TextBox()
        Me.TVSF35to39 = New System.Windows.Forms.TextBox()
        Me.TVSM35to39 = New System.Windows.Forms.TextBox()
        Me.RVS35to39 = New System.Windows.Forms.TextBox()
        Me.RVSF35to39 = New System.Windows.Forms.TextBox()
        Me.RVSM35to39 = New System.Windows.Forms.TextBox()
        Me.Suppressed30to34 = New System.Windows.Forms.TextBox()
        Me.RTVT30to34_Total = New System.Windows.Forms.TextBox()
        Me.TVT30to34 = New System.Windows.Forms.TextBox()
        Me.TVTF30to34 = New System.Windows.Forms.TextBox()
        Me.TVTM30to34 = New System.Windows.Forms.TextBox()
        Me.RVT30to34 = New System.Windows.Forms.TextBox()
        Me.RVTF30to34 = New System.Windows.Forms.TextBox()
        Me.RVTM30to34 = New System.Windows.Forms.TextBox()
        Me.RTVS30to34_Total = New System.Windows.Forms.TextBox()
        Me.TVS30to34 = New System.Windows.Forms.TextBox()
        Me.TVSF30to34 = New System.Windows.Forms.TextBox()
        Me.TVSM30to34 = New System.Windows.Forms.TextBox()
        Me.RVS30to34 = New System.Windows.Forms.TextBox()
        Me.RVSF30to34 = New System.Windows.Forms.TextBox()
        Me.RVSM30to34 = New System.Windows.Forms.TextBox()
        Me.Suppressed25to29 = New System.Windows.Forms.TextBox()
        Me.RTVT25to29_Total = New System.Windows.Forms.TextBox()
        Me.TVT25to29 = New System.Windows.Forms.TextBox()
        Me.RVT25to29 = New System.Windows.Forms.TextBox()
        Me.RVTF25to29 = New System.Windows.Forms.TextBox()
        Me.RVTM25to29 = New System.Windows.Forms.TextBox()
        Me.RTVS25to29_Total = New System.Windows.Forms.TextBox()
        Me.TVS25to29 = New System.Windows.Forms.TextBox()
        Me.TVSF25to29 = New System.Windows.Forms.TextBox()
        Me.TVSM25to29 = New System.Windows.Forms.TextBox()
        Me.RVS25to29 = New System.Windows.Forms.TextBox()
        Me.RVSF25to29 = New System.Windows.Forms.TextBox()
        Me.RVSM25to29 = New System.Windows.Forms.TextBox()
        Me.Suppressed20to24 = New System.Windows.Forms.TextBox()
        Me.RTVT20to24_Total = New System.Windows.Forms.TextBox()
        Me.TVT20to24 = New System.Windows.Forms.TextBox()
        Me.RVT20to24 = New System.Windows.Forms.TextBox()
        Me.RVTF20to24 = New System.Windows.Forms.TextBox()
        Me.RVTM20to24 = New System.Windows.Forms.TextBox()
        Me.RTVS20to24_Total = New System.Windows.Forms.TextBox()
        Me.TVS20to24 = New System.Windows.Forms.TextBox()
        Me.TVSF20to24 = New System.Windows.Forms.TextBox()
        Me.TVSM20to24 = New System.Windows.Forms.TextBox()
        Me.RVS20to24 = New System.Windows.Forms.TextBox()
        Me.RVSF20to24 = New System.Windows.Forms.TextBox()
        Me.RVSM20to24 = New System.Windows.Forms.TextBox()
        Me.Suppressed15to19 = New System.Windows.Forms.TextBox()
        Me.RTVT15to19_Total = New System.Windows.Forms.TextBox()
        Me.TVT15to19 = New System.Windows.Forms.TextBox()
        Me.RVT15to19 = New System.Windows.Forms.TextBox()
        Me.RVTF15to19 = New System.Windows.Forms.TextBox()
        Me.RVTM15to19 = New System.Windows.Forms.TextBox()
        Me.RTVS15to19_Total = New System.Windows.Forms.TextBox()
        Me.TVS15to19 = New System.Windows.Forms.TextBox()
        Me.TVSF15to19 = New System.Windows.Forms.TextBox()
        Me.TVSM15to19 = New System.Windows.Forms.TextBox()
        Me.RVS15to19 = New System.Windows.Forms.TextBox()
        Me.RVSF15to19 = New System.Windows.Forms.TextBox()
        Me.RVSM15to19 = New System.Windows.Forms.TextBox()
        Me.Suppressed10to14 = New System.Windows.Forms.TextBox()
        Me.RTVT10to14_Total = New System.Windows.Forms.TextBox()
        Me.TVT10to14 = New System.Windows.Forms.TextBox()
        Me.RVT10to14 = New System.Windows.Forms.TextBox()
        Me.RVTF10to14 = New System.Windows.Forms.TextBox()
        Me.RVTM10to14 = New System.Windows.Forms.TextBox()
        Me.RTVS10to14_Total = New System.Windows.Forms.TextBox()
        Me.TVS10to14 = New System.Windows.Forms.TextBox()
        Me.TVSF10to14 = New System.Windows.Forms.TextBox()
        Me.TVSM10to14 = New System.Windows.Forms.TextBox()
        Me.RVS10to14 = New System.Windows.Forms.TextBox()
        Me.RVSF10to14 = New System.Windows.Forms.TextBox()
        Me.RVSM10to14 = New System.Windows.Forms.TextBox()
        Me.Suppressed5to9 = New System.Windows.Forms.TextBox()
        Me.RTVT5to9_Total = New System.Windows.Forms.TextBox()
        Me.TVT5to9 = New System.Windows.Forms.TextBox()
        Me.TVTF5to9 = New System.Windows.Forms.TextBox()
        Me.TVTM5to9 = New System.Windows.Forms.TextBox()
        Me.RVT5to9 = New System.Windows.Forms.TextBox()
        Me.RVTF5to9 = New System.Windows.Forms.TextBox()
        Me.RVTM5to9 = New System.Windows.Forms.TextBox()
        Me.RTVS5to9_Total = New System.Windows.Forms.TextBox()
        Me.TVS5to9 = New System.Windows.Forms.TextBox()
        Me.TVSF5to9 = New System.Windows.Forms.TextBox()
        Me.TVSM5to9 = New System.Windows.Forms.TextBox()
        Me.RVS5to9 = New System.Windows.Forms.TextBox()
        Me.RVSF5to9 = New System.Windows.Forms.TextBox()
        Me.RVSM5to9 = New System.Windows.Forms.TextBox()
        Me.Suppressed1to4 = New System.Windows.Forms.TextBox()
        Me.RTVT1to4_Total = New System.Windows.Forms.TextBox()
        Me.TVT1to4 = New System.Windows.Forms.TextBox()
        Me.RVT1to4 = New System.Windows.Forms.TextBox()
        Me.RVTF1to4 = New System.Windows.Forms.TextBox()
        Me.RVTM1to4 = New System.Windows.Forms.TextBox()
        Me.RTVS1to4_Total = New System.Windows.Forms.TextBox()
        Me.TVS1to4 = New System.Windows.Forms.TextBox()
        Me.TVSF1to4 = New System.Windows.Forms.TextBox()
        Me.TVSM1to4 = New System.Windows.Forms.TextBox()
        Me.RVS1to4 = New System.Windows.Forms.TextBox()
        Me.RVSF1to4 = New System.Windows.Forms.TextBox()
        Me.RVSM1to4 = New System.Windows.Forms.TextBox()
        Me.SuppressedLT1 = New System.Windows.Forms.TextBox()
        Me.RTVTLT1_Total = New System.Windows.Forms.TextBox()
        Me.TVTLT1 = New System.Windows.Forms.TextBox()
        Me.TVTFLT1 = New System.Windows.Forms.TextBox()
        Me.TVTMLT1 = New System.Windows.Forms.TextBox()
        Me.RVTLT1 = New System.Windows.Forms.TextBox()
        Me.RVTFLT1 = New System.Windows.Forms.TextBox()
        Me.RVTMLT1 = New System.Windows.Forms.TextBox()
        Me.RTVSLT1_Total = New System.Windows.Forms.TextBox()
        Me.TVSLT1 = New System.Windows.Forms.TextBox()
        Me.TVSFLT1 = New System.Windows.Forms.TextBox()
        Me.TVSMLT1 = New System.Windows.Forms.TextBox()
        Me.RVSLT1 = New System.Windows.Forms.TextBox()
        Me.RVSFLT1 = New System.Windows.Forms.TextBox()
        Me.RVSMLT1 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TVTM25to29 = New System.Windows.Forms.TextBox()
        Me.TVTF25to29 = New System.Windows.Forms.TextBox()
        Me.TVTM20to24 = New System.Windows.Forms.TextBox()
        Me.TVTF20to24 = New System.Windows.Forms.TextBox()
        Me.TVTM15to19 = New System.Windows.Forms.TextBox()
        Me.TVTF15to19 = New System.Windows.Forms.TextBox()
        Me.TVTM10to14 = New System.Windows.Forms.TextBox()
        Me.TVTF10to14 = New System.Windows.Forms.TextBox()
        Me.TVTM1to4 = New System.Windows.Forms.TextBox()
        Me.TVTF1to4 = New System.Windows.Forms.TextBox()
        Me.ViralLoad1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.VTTotal = New System.Windows.Forms.TextBox()
        Me.VTF20Plus = New System.Windows.Forms.TextBox()
        Me.VTF15to19 = New System.Windows.Forms.TextBox()
        Me.VTM1to4 = New System.Windows.Forms.TextBox()
        Me.VTMLT1 = New System.Windows.Forms.TextBox()
        Me.VTFLT1 = New System.Windows.Forms.TextBox()
        Me.VTMTotal = New System.Windows.Forms.TextBox()
        Me.VTF1to4 = New System.Windows.Forms.TextBox()
        Me.VTF5to14 = New System.Windows.Forms.TextBox()
        Me.VTFTotal = New System.Windows.Forms.TextBox()
        Me.VTM5to14 = New System.Windows.Forms.TextBox()
        Me.VTM20Plus = New System.Windows.Forms.TextBox()
        Me.VTM15to19 = New System.Windows.Forms.TextBox()
        Me.VTBreast = New System.Windows.Forms.TextBox()
        Me.VTPreg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VSM1to4 = New System.Windows.Forms.TextBox()
        Me.VSM5to14 = New System.Windows.Forms.TextBox()
        Me.VSM15to19 = New System.Windows.Forms.TextBox()
        Me.VSM20Plus = New System.Windows.Forms.TextBox()
        Me.VSFTotal = New System.Windows.Forms.TextBox()
        Me.VSFLT1 = New System.Windows.Forms.TextBox()
        Me.VSF1to4 = New System.Windows.Forms.TextBox()
        Me.VSF5to14 = New System.Windows.Forms.TextBox()
        Me.VSF15to19 = New System.Windows.Forms.TextBox()
        Me.VSF20Plus = New System.Windows.Forms.TextBox()
        Me.VSPreg = New System.Windows.Forms.TextBox()
        Me.VSBreast = New System.Windows.Forms.TextBox()
        Me.VSTarg = New System.Windows.Forms.TextBox()
        Me.VSRM = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.VSMLT1 = New System.Windows.Forms.TextBox()
        Me.VSMTotal = New System.Windows.Forms.TextBox()
        Me.VSTotal = New System.Windows.Forms.TextBox()
        Me.VTTarg = New System.Windows.Forms.TextBox()
        Me.VTRM = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.HVLCase = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.ComboPatients = New System.Windows.Forms.ComboBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtFacilityID1 = New System.Windows.Forms.TextBox()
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Lab.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PT.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.ViralLoad.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ViralLoad1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.HVLCase.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.LabelComments)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1515, 961)
        Me.Panel1.TabIndex = 1
        '
        'LabelComments
        '
        Me.LabelComments.AutoSize = True
        Me.LabelComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComments.ForeColor = System.Drawing.Color.Red
        Me.LabelComments.Location = New System.Drawing.Point(449, 126)
        Me.LabelComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelComments.Name = "LabelComments"
        Me.LabelComments.Size = New System.Drawing.Size(150, 20)
        Me.LabelComments.TabIndex = 26
        Me.LabelComments.Text = "Reporting Period"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.Lab)
        Me.TabControl1.Controls.Add(Me.PT)
        Me.TabControl1.Controls.Add(Me.ViralLoad)
        Me.TabControl1.Controls.Add(Me.ViralLoad1)
        Me.TabControl1.Controls.Add(Me.HVLCase)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(7, 122)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1492, 839)
        Me.TabControl1.TabIndex = 176
        '
        'Lab
        '
        Me.Lab.Controls.Add(Me.TableLayoutPanel3)
        Me.Lab.Location = New System.Drawing.Point(4, 28)
        Me.Lab.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab.Name = "Lab"
        Me.Lab.Padding = New System.Windows.Forms.Padding(4)
        Me.Lab.Size = New System.Drawing.Size(1484, 807)
        Me.Lab.TabIndex = 0
        Me.Lab.Text = "Lab"
        Me.Lab.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.AutoScroll = True
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 773.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 296.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab07, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label198, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label195, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label196, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab01, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label197, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab03, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab04, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab05, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab06, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab09, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab10, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab11, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab12, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab13, 2, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab02, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab08, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Lab14, 2, 15)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 7)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 16
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1130, 601)
        Me.TableLayoutPanel3.TabIndex = 29
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label27, 3)
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(1126, 37)
        Me.Label27.TabIndex = 273
        Me.Label27.Text = "Laboratory"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab07
        '
        Me.Lab07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab07.Location = New System.Drawing.Point(934, 296)
        Me.Lab07.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab07.Name = "Lab07"
        Me.Lab07.Size = New System.Drawing.Size(92, 22)
        Me.Lab07.TabIndex = 3807
        Me.Lab07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(61, 211)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(765, 37)
        Me.Label198.TabIndex = 109
        Me.Label198.Text = "Number of CD4 percentage tests conducted"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(61, 250)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(765, 37)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "Number of HIV viral loads tests conducted"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(61, 289)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(765, 37)
        Me.Label17.TabIndex = 135
        Me.Label17.Text = "Number of smear tests (AFB) conducted (among all patients)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(61, 328)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(765, 37)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "Number of  TB culture tests conducted (among all patients)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(61, 367)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(765, 37)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "Number of malaria smear tests conducted (among all patients)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(61, 406)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(765, 37)
        Me.Label18.TabIndex = 136
        Me.Label18.Text = "Number of syphilis tests conducted (among all patients)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(61, 445)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(765, 37)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "Number of ALT tests conducted (among all patients)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(61, 55)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(765, 37)
        Me.Label195.TabIndex = 2
        Me.Label195.Text = "Number of HIV simple rapid tests conducted (Bioline, Determine, Unigold)"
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
        Me.Label196.Location = New System.Drawing.Point(61, 94)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(765, 37)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "Number of HIV enzyme immunoassay (EIA)tests conducted (ELISA)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 55)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 37)
        Me.Label7.TabIndex = 243
        Me.Label7.Text = "1."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab01
        '
        Me.Lab01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab01.Location = New System.Drawing.Point(934, 62)
        Me.Lab01.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab01.Name = "Lab01"
        Me.Lab01.Size = New System.Drawing.Size(92, 22)
        Me.Lab01.TabIndex = 3801
        Me.Lab01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 94)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 37)
        Me.Label8.TabIndex = 244
        Me.Label8.Text = "2."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(61, 133)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(765, 37)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = " " & vbTab & "Number  PCR tests conducted for infant HIV diagnosis"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab03
        '
        Me.Lab03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lab03.Location = New System.Drawing.Point(934, 140)
        Me.Lab03.Margin = New System.Windows.Forms.Padding(4)
        Me.Lab03.Name = "Lab03"
        Me.Lab03.Size = New System.Drawing.Size(92, 22)
        Me.Lab03.TabIndex = 3803
        Me.Lab03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(61, 172)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(765, 37)
        Me.Label9.TabIndex = 246
        Me.Label9.Text = "Number of CD4 count tests conducted"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 133)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 37)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "3."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 172)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 37)
        Me.Label11.TabIndex = 248
        Me.Label11.Text = "4."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 211)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 37)
        Me.Label12.TabIndex = 249
        Me.Label12.Text = "5."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 250)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 37)
        Me.Label13.TabIndex = 250
        Me.Label13.Text = "6."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 289)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 37)
        Me.Label14.TabIndex = 251
        Me.Label14.Text = "7."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 328)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 37)
        Me.Label20.TabIndex = 252
        Me.Label20.Text = "8."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 367)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 37)
        Me.Label21.TabIndex = 254
        Me.Label21.Text = "9."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 406)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 37)
        Me.Label22.TabIndex = 253
        Me.Label22.Text = "10."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(61, 484)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(442, 37)
        Me.Label23.TabIndex = 256
        Me.Label23.Text = "Number of creatinine tests conducted (among all patients)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(61, 523)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(507, 37)
        Me.Label25.TabIndex = 257
        Me.Label25.Text = "Number of hematology (CBC) tests conducted (among all patients)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 484)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 37)
        Me.Label26.TabIndex = 258
        Me.Label26.Text = "12."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 445)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 37)
        Me.Label28.TabIndex = 259
        Me.Label28.Text = "11."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 523)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 37)
        Me.Label29.TabIndex = 255
        Me.Label29.Text = "13."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(61, 562)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
