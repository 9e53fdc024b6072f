Partial Class frmHTC_New
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TableLayoutPanel3.Controls.Add(Me.HT174, 9, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT173, 8, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT172, 7, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT171, 6, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT170, 5, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT169, 4, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT168, 3, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT167, 2, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox180, 19, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT166, 18, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT165, 17, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT164, 16, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT163, 15, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT162, 14, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT161, 13, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT160, 12, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT159, 11, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox171, 10, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT158, 9, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT157, 8, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT156, 7, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT155, 6, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT154, 5, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT153, 4, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT152, 3, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.HT151, 2, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox162, 19, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT150, 18, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT149, 17, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT148, 16, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT147, 15, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT146, 14, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT145, 13, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT144, 12, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT143, 11, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox153, 10, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT142, 9, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT141, 8, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT140, 7, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT139, 6, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT138, 5, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT137, 4, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT136, 3, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.HT135, 2, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox144, 19, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT134, 18, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT133, 17, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT132, 16, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT131, 15, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT130, 14, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT129, 13, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT128, 12, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT127, 11, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox135, 10, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT126, 9, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT125, 8, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT124, 7, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT123, 6, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT122, 5, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT121, 4, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT120, 3, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.HT119, 2, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox126, 19, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT118, 18, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT117, 17, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT116, 16, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT115, 15, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT114, 14, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT113, 13, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT112, 12, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT111, 11, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox117, 10, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT110, 9, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT109, 8, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT108, 7, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT107, 6, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT106, 5, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT105, 4, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.HT104, 3, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox114, 16, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox113, 15, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox112, 14, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox111, 13, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox110, 12, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox109, 11, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox108, 7, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox107, 6, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox106, 5, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox105, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox104, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox103, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox101, 16, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox100, 15, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox99, 14, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox98, 13, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox97, 12, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox96, 11, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox95, 7, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox94, 6, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox93, 5, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox92, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox91, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox90, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.HT094, 16, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT093, 15, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT092, 14, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT091, 13, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT090, 12, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT089, 11, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT086, 7, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT085, 6, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT084, 5, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT083, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT082, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT081, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT078, 16, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT077, 15, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT076, 14, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT075, 13, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT074, 12, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT073, 11, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT070, 7, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT069, 6, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT068, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT067, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT066, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT065, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT062, 16, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT061, 15, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT060, 14, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT059, 13, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT058, 12, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT057, 11, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT054, 7, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT053, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT052, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT051, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT050, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT049, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT046, 16, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT045, 15, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT044, 14, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT043, 13, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT042, 12, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT041, 11, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT038, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT037, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT036, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT035, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT034, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT033, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT030, 16, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT029, 15, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT028, 14, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT027, 13, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT026, 12, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT025, 11, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT022, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT021, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT020, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT019, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT018, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT017, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT014, 16, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT013, 15, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT012, 14, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT011, 13, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT010, 12, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT009, 11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT006, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT005, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT004, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT003, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT002, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT001, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TC089, 17, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TC090, 18, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TC091, 19, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TC083, 8, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TC084, 9, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TC085, 10, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.HT087, 8, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT088, 9, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TC072, 10, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT095, 17, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.HT096, 18, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TC078, 19, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TC104, 19, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC103, 18, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC102, 17, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC098, 10, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC097, 9, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC096, 8, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC092, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TC065, 19, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT080, 18, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT063, 17, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT047, 17, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT016, 18, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT079, 17, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TC059, 10, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT072, 9, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.HT071, 8, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TC053, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TC052, 19, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT064, 18, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT056, 9, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TC040, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TC039, 19, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT048, 18, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.HT040, 9, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TOTAL_3, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TC026, 19, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TOTAL_2, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TC013, 19, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT015, 17, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT023, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TC020, 10, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TC033, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TC046, 10, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.HT055, 8, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label195, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label196, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label197, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TOTAL_1, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TC007, 10, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT007, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.HT008, 9, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 17, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 18, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.HT032, 18, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label198, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.HT024, 9, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.HT039, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TC066, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TC079, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.HT098, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.HT031, 17, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 19, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.HT099, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.HT100, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.HT101, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.HT102, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.TC112, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.TC113, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.TC114, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.TC115, 1, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.TC116, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TC117, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.TC118, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.TC119, 1, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.TC120, 1, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT279, 1, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.HT280, 1, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.HT281, 1, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.HT282, 1, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.HT283, 1, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.HT284, 1, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.HT285, 1, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 0, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 0, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 0, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 0, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 0, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 0, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 0, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 0, 31)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 0, 30)
        Me.TableLayoutPanel3.Controls.Add(Me.Label44, 0, 32)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 0, 33)
        Me.TableLayoutPanel3.Controls.Add(Me.Label46, 0, 35)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 0, 34)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 0, 36)
        Me.TableLayoutPanel3.Controls.Add(Me.HT097, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.txtAlikotoka, 1, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.txtRufaa, 1, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label51, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label53, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label54, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label57, 11, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label58, 12, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label59, 13, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label60, 14, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label61, 15, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label62, 16, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label63, 0, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.Label64, 0, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT103, 2, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 2, 29)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 11, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 111)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 37
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1856, 1612)
        Me.TableLayoutPanel3.TabIndex = 26
        '
        'TextBox308
        '
        Me.TextBox308.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox308.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox308.Location = New System.Drawing.Point(1786, 1213)
        Me.TextBox308.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.ReadOnly = True
        Me.TextBox308.Size = New System.Drawing.Size(59, 22)
        Me.TextBox308.TabIndex = 2447
        Me.TextBox308.TabStop = False
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT278
        '
        Me.HT278.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT278.Location = New System.Drawing.Point(1712, 1213)
        Me.HT278.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT278.Name = "HT278"
        Me.HT278.Size = New System.Drawing.Size(59, 22)
        Me.HT278.TabIndex = 2478
        Me.HT278.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT277
        '
        Me.HT277.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT277.Location = New System.Drawing.Point(1643, 1213)
        Me.HT277.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT277.Name = "HT277"
        Me.HT277.Size = New System.Drawing.Size(59, 22)
        Me.HT277.TabIndex = 2477
        Me.HT277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT276
        '
        Me.HT276.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT276.Location = New System.Drawing.Point(1574, 1213)
        Me.HT276.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT276.Name = "HT276"
        Me.HT276.Size = New System.Drawing.Size(59, 22)
        Me.HT276.TabIndex = 2476
        Me.HT276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT275
        '
        Me.HT275.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT275.Location = New System.Drawing.Point(1505, 1213)
        Me.HT275.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT275.Name = "HT275"
        Me.HT275.Size = New System.Drawing.Size(59, 22)
        Me.HT275.TabIndex = 2475
        Me.HT275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT274
        '
        Me.HT274.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT274.Location = New System.Drawing.Point(1436, 1213)
        Me.HT274.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT274.Name = "HT274"
        Me.HT274.Size = New System.Drawing.Size(59, 22)
        Me.HT274.TabIndex = 2474
        Me.HT274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT273
        '
        Me.HT273.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT273.Location = New System.Drawing.Point(1367, 1213)
        Me.HT273.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT273.Name = "HT273"
        Me.HT273.Size = New System.Drawing.Size(59, 22)
        Me.HT273.TabIndex = 2473
        Me.HT273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT272
        '
        Me.HT272.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT272.Location = New System.Drawing.Point(1298, 1213)
        Me.HT272.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT272.Name = "HT272"
        Me.HT272.Size = New System.Drawing.Size(59, 22)
        Me.HT272.TabIndex = 2472
        Me.HT272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT271
        '
        Me.HT271.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT271.Location = New System.Drawing.Point(1229, 1213)
        Me.HT271.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT271.Name = "HT271"
        Me.HT271.Size = New System.Drawing.Size(59, 22)
        Me.HT271.TabIndex = 2471
        Me.HT271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox299
        '
        Me.TextBox299.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox299.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox299.Location = New System.Drawing.Point(1160, 1213)
        Me.TextBox299.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.ReadOnly = True
        Me.TextBox299.Size = New System.Drawing.Size(59, 22)
        Me.TextBox299.TabIndex = 2438
        Me.TextBox299.TabStop = False
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT270
        '
        Me.HT270.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT270.Location = New System.Drawing.Point(1091, 1213)
        Me.HT270.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT270.Name = "HT270"
        Me.HT270.Size = New System.Drawing.Size(59, 22)
        Me.HT270.TabIndex = 2470
        Me.HT270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT269
        '
        Me.HT269.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT269.Location = New System.Drawing.Point(1022, 1213)
        Me.HT269.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT269.Name = "HT269"
        Me.HT269.Size = New System.Drawing.Size(59, 22)
        Me.HT269.TabIndex = 2469
        Me.HT269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT268
        '
        Me.HT268.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT268.Location = New System.Drawing.Point(953, 1213)
        Me.HT268.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT268.Name = "HT268"
        Me.HT268.Size = New System.Drawing.Size(59, 22)
        Me.HT268.TabIndex = 2468
        Me.HT268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT267
        '
        Me.HT267.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT267.Location = New System.Drawing.Point(884, 1213)
        Me.HT267.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT267.Name = "HT267"
        Me.HT267.Size = New System.Drawing.Size(59, 22)
        Me.HT267.TabIndex = 2467
        Me.HT267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT266
        '
        Me.HT266.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT266.Location = New System.Drawing.Point(815, 1213)
        Me.HT266.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT266.Name = "HT266"
        Me.HT266.Size = New System.Drawing.Size(59, 22)
        Me.HT266.TabIndex = 2466
        Me.HT266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT265
        '
        Me.HT265.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT265.Location = New System.Drawing.Point(746, 1213)
        Me.HT265.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT265.Name = "HT265"
        Me.HT265.Size = New System.Drawing.Size(59, 22)
        Me.HT265.TabIndex = 2465
        Me.HT265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT264
        '
        Me.HT264.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT264.Location = New System.Drawing.Point(677, 1213)
        Me.HT264.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT264.Name = "HT264"
        Me.HT264.Size = New System.Drawing.Size(59, 22)
        Me.HT264.TabIndex = 2464
        Me.HT264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT263
        '
        Me.HT263.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT263.Location = New System.Drawing.Point(608, 1213)
        Me.HT263.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT263.Name = "HT263"
        Me.HT263.Size = New System.Drawing.Size(59, 22)
        Me.HT263.TabIndex = 2463
        Me.HT263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox290
        '
        Me.TextBox290.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox290.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox290.Location = New System.Drawing.Point(539, 1213)
        Me.TextBox290.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.ReadOnly = True
        Me.TextBox290.Size = New System.Drawing.Size(59, 22)
        Me.TextBox290.TabIndex = 2429
        Me.TextBox290.TabStop = False
        Me.TextBox290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox289
        '
        Me.TextBox289.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox289.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox289.Location = New System.Drawing.Point(1786, 1169)
        Me.TextBox289.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.ReadOnly = True
        Me.TextBox289.Size = New System.Drawing.Size(59, 22)
        Me.TextBox289.TabIndex = 2428
        Me.TextBox289.TabStop = False
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT262
        '
        Me.HT262.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT262.Location = New System.Drawing.Point(1712, 1169)
        Me.HT262.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT262.Name = "HT262"
        Me.HT262.Size = New System.Drawing.Size(59, 22)
        Me.HT262.TabIndex = 2462
        Me.HT262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT261
        '
        Me.HT261.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT261.Location = New System.Drawing.Point(1643, 1169)
        Me.HT261.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT261.Name = "HT261"
        Me.HT261.Size = New System.Drawing.Size(59, 22)
        Me.HT261.TabIndex = 2461
        Me.HT261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT260
        '
        Me.HT260.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT260.Location = New System.Drawing.Point(1574, 1169)
        Me.HT260.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT260.Name = "HT260"
        Me.HT260.Size = New System.Drawing.Size(59, 22)
        Me.HT260.TabIndex = 2460
        Me.HT260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT259
        '
        Me.HT259.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT259.Location = New System.Drawing.Point(1505, 1169)
        Me.HT259.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT259.Name = "HT259"
        Me.HT259.Size = New System.Drawing.Size(59, 22)
        Me.HT259.TabIndex = 2459
        Me.HT259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT258
        '
        Me.HT258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT258.Location = New System.Drawing.Point(1436, 1169)
        Me.HT258.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT258.Name = "HT258"
        Me.HT258.Size = New System.Drawing.Size(59, 22)
        Me.HT258.TabIndex = 2458
        Me.HT258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT257
        '
        Me.HT257.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT257.Location = New System.Drawing.Point(1367, 1169)
        Me.HT257.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT257.Name = "HT257"
        Me.HT257.Size = New System.Drawing.Size(59, 22)
        Me.HT257.TabIndex = 2457
        Me.HT257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT256
        '
        Me.HT256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT256.Location = New System.Drawing.Point(1298, 1169)
        Me.HT256.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT256.Name = "HT256"
        Me.HT256.Size = New System.Drawing.Size(59, 22)
        Me.HT256.TabIndex = 2456
        Me.HT256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT255
        '
        Me.HT255.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT255.Location = New System.Drawing.Point(1229, 1169)
        Me.HT255.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT255.Name = "HT255"
        Me.HT255.Size = New System.Drawing.Size(59, 22)
        Me.HT255.TabIndex = 2455
        Me.HT255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox280
        '
        Me.TextBox280.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox280.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox280.Location = New System.Drawing.Point(1160, 1169)
        Me.TextBox280.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.ReadOnly = True
        Me.TextBox280.Size = New System.Drawing.Size(59, 22)
        Me.TextBox280.TabIndex = 2419
        Me.TextBox280.TabStop = False
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT254
        '
        Me.HT254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT254.Location = New System.Drawing.Point(1091, 1169)
        Me.HT254.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT254.Name = "HT254"
        Me.HT254.Size = New System.Drawing.Size(59, 22)
        Me.HT254.TabIndex = 2454
        Me.HT254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT253
        '
        Me.HT253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT253.Location = New System.Drawing.Point(1022, 1169)
        Me.HT253.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT253.Name = "HT253"
        Me.HT253.Size = New System.Drawing.Size(59, 22)
        Me.HT253.TabIndex = 2453
        Me.HT253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT252
        '
        Me.HT252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT252.Location = New System.Drawing.Point(953, 1169)
        Me.HT252.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT252.Name = "HT252"
        Me.HT252.Size = New System.Drawing.Size(59, 22)
        Me.HT252.TabIndex = 2452
        Me.HT252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT251
        '
        Me.HT251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT251.Location = New System.Drawing.Point(884, 1169)
        Me.HT251.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT251.Name = "HT251"
        Me.HT251.Size = New System.Drawing.Size(59, 22)
        Me.HT251.TabIndex = 2451
        Me.HT251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT250
        '
        Me.HT250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT250.Location = New System.Drawing.Point(815, 1169)
        Me.HT250.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT250.Name = "HT250"
        Me.HT250.Size = New System.Drawing.Size(59, 22)
        Me.HT250.TabIndex = 2450
        Me.HT250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT249
        '
        Me.HT249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT249.Location = New System.Drawing.Point(746, 1169)
        Me.HT249.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT249.Name = "HT249"
        Me.HT249.Size = New System.Drawing.Size(59, 22)
        Me.HT249.TabIndex = 2449
        Me.HT249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT248
        '
        Me.HT248.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT248.Location = New System.Drawing.Point(677, 1169)
        Me.HT248.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT248.Name = "HT248"
        Me.HT248.Size = New System.Drawing.Size(59, 22)
        Me.HT248.TabIndex = 2448
        Me.HT248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT247
        '
        Me.HT247.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT247.Location = New System.Drawing.Point(608, 1169)
        Me.HT247.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT247.Name = "HT247"
        Me.HT247.Size = New System.Drawing.Size(59, 22)
        Me.HT247.TabIndex = 2447
        Me.HT247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox271
        '
        Me.TextBox271.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox271.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox271.Location = New System.Drawing.Point(539, 1169)
        Me.TextBox271.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.ReadOnly = True
        Me.TextBox271.Size = New System.Drawing.Size(59, 22)
        Me.TextBox271.TabIndex = 2410
        Me.TextBox271.TabStop = False
        Me.TextBox271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox270
        '
        Me.TextBox270.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox270.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox270.Location = New System.Drawing.Point(1786, 1125)
        Me.TextBox270.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.ReadOnly = True
        Me.TextBox270.Size = New System.Drawing.Size(59, 22)
        Me.TextBox270.TabIndex = 2409
        Me.TextBox270.TabStop = False
        Me.TextBox270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT246
        '
        Me.HT246.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT246.Location = New System.Drawing.Point(1712, 1125)
        Me.HT246.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT246.Name = "HT246"
        Me.HT246.Size = New System.Drawing.Size(59, 22)
        Me.HT246.TabIndex = 2446
        Me.HT246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT245
        '
        Me.HT245.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT245.Location = New System.Drawing.Point(1643, 1125)
        Me.HT245.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT245.Name = "HT245"
        Me.HT245.Size = New System.Drawing.Size(59, 22)
        Me.HT245.TabIndex = 2445
        Me.HT245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT244
        '
        Me.HT244.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT244.Location = New System.Drawing.Point(1574, 1125)
        Me.HT244.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT244.Name = "HT244"
        Me.HT244.Size = New System.Drawing.Size(59, 22)
        Me.HT244.TabIndex = 2444
        Me.HT244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT243
        '
        Me.HT243.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT243.Location = New System.Drawing.Point(1505, 1125)
        Me.HT243.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT243.Name = "HT243"
        Me.HT243.Size = New System.Drawing.Size(59, 22)
        Me.HT243.TabIndex = 2443
        Me.HT243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT242
        '
        Me.HT242.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT242.Location = New System.Drawing.Point(1436, 1125)
        Me.HT242.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT242.Name = "HT242"
        Me.HT242.Size = New System.Drawing.Size(59, 22)
        Me.HT242.TabIndex = 2442
        Me.HT242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT241
        '
        Me.HT241.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT241.Location = New System.Drawing.Point(1367, 1125)
        Me.HT241.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT241.Name = "HT241"
        Me.HT241.Size = New System.Drawing.Size(59, 22)
        Me.HT241.TabIndex = 2441
        Me.HT241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT240
        '
        Me.HT240.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT240.Location = New System.Drawing.Point(1298, 1125)
        Me.HT240.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT240.Name = "HT240"
        Me.HT240.Size = New System.Drawing.Size(59, 22)
        Me.HT240.TabIndex = 2440
        Me.HT240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT239
        '
        Me.HT239.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT239.Location = New System.Drawing.Point(1229, 1125)
        Me.HT239.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT239.Name = "HT239"
        Me.HT239.Size = New System.Drawing.Size(59, 22)
        Me.HT239.TabIndex = 2439
        Me.HT239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox261.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox261.Location = New System.Drawing.Point(1160, 1125)
        Me.TextBox261.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.ReadOnly = True
        Me.TextBox261.Size = New System.Drawing.Size(59, 22)
        Me.TextBox261.TabIndex = 2400
        Me.TextBox261.TabStop = False
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT238
        '
        Me.HT238.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT238.Location = New System.Drawing.Point(1091, 1125)
        Me.HT238.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT238.Name = "HT238"
        Me.HT238.Size = New System.Drawing.Size(59, 22)
        Me.HT238.TabIndex = 2438
        Me.HT238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT237
        '
        Me.HT237.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT237.Location = New System.Drawing.Point(1022, 1125)
        Me.HT237.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT237.Name = "HT237"
        Me.HT237.Size = New System.Drawing.Size(59, 22)
        Me.HT237.TabIndex = 2437
        Me.HT237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT236
        '
        Me.HT236.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT236.Location = New System.Drawing.Point(953, 1125)
        Me.HT236.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT236.Name = "HT236"
        Me.HT236.Size = New System.Drawing.Size(59, 22)
        Me.HT236.TabIndex = 2436
        Me.HT236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT235
        '
        Me.HT235.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT235.Location = New System.Drawing.Point(884, 1125)
        Me.HT235.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT235.Name = "HT235"
        Me.HT235.Size = New System.Drawing.Size(59, 22)
        Me.HT235.TabIndex = 2435
        Me.HT235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT234
        '
        Me.HT234.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT234.Location = New System.Drawing.Point(815, 1125)
        Me.HT234.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT234.Name = "HT234"
        Me.HT234.Size = New System.Drawing.Size(59, 22)
        Me.HT234.TabIndex = 2434
        Me.HT234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT233
        '
        Me.HT233.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT233.Location = New System.Drawing.Point(746, 1125)
        Me.HT233.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT233.Name = "HT233"
        Me.HT233.Size = New System.Drawing.Size(59, 22)
        Me.HT233.TabIndex = 2433
        Me.HT233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT232
        '
        Me.HT232.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT232.Location = New System.Drawing.Point(677, 1125)
        Me.HT232.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT232.Name = "HT232"
        Me.HT232.Size = New System.Drawing.Size(59, 22)
        Me.HT232.TabIndex = 2432
        Me.HT232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT231
        '
        Me.HT231.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT231.Location = New System.Drawing.Point(608, 1125)
        Me.HT231.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT231.Name = "HT231"
        Me.HT231.Size = New System.Drawing.Size(59, 22)
        Me.HT231.TabIndex = 2431
        Me.HT231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox252.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox252.Location = New System.Drawing.Point(1786, 1081)
        Me.TextBox252.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.ReadOnly = True
        Me.TextBox252.Size = New System.Drawing.Size(59, 22)
        Me.TextBox252.TabIndex = 2391
        Me.TextBox252.TabStop = False
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT230
        '
        Me.HT230.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT230.Location = New System.Drawing.Point(1712, 1081)
        Me.HT230.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT230.Name = "HT230"
        Me.HT230.Size = New System.Drawing.Size(59, 22)
        Me.HT230.TabIndex = 2430
        Me.HT230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT229
        '
        Me.HT229.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT229.Location = New System.Drawing.Point(1643, 1081)
        Me.HT229.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT229.Name = "HT229"
        Me.HT229.Size = New System.Drawing.Size(59, 22)
        Me.HT229.TabIndex = 2429
        Me.HT229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT228
        '
        Me.HT228.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT228.Location = New System.Drawing.Point(1574, 1081)
        Me.HT228.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT228.Name = "HT228"
        Me.HT228.Size = New System.Drawing.Size(59, 22)
        Me.HT228.TabIndex = 2428
        Me.HT228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT227
        '
        Me.HT227.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT227.Location = New System.Drawing.Point(1505, 1081)
        Me.HT227.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT227.Name = "HT227"
        Me.HT227.Size = New System.Drawing.Size(59, 22)
        Me.HT227.TabIndex = 2427
        Me.HT227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT226
        '
        Me.HT226.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT226.Location = New System.Drawing.Point(1436, 1081)
        Me.HT226.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT226.Name = "HT226"
        Me.HT226.Size = New System.Drawing.Size(59, 22)
        Me.HT226.TabIndex = 2426
        Me.HT226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT225
        '
        Me.HT225.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT225.Location = New System.Drawing.Point(1367, 1081)
        Me.HT225.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT225.Name = "HT225"
        Me.HT225.Size = New System.Drawing.Size(59, 22)
        Me.HT225.TabIndex = 2425
        Me.HT225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT224
        '
        Me.HT224.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT224.Location = New System.Drawing.Point(1298, 1081)
        Me.HT224.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT224.Name = "HT224"
        Me.HT224.Size = New System.Drawing.Size(59, 22)
        Me.HT224.TabIndex = 2424
        Me.HT224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT223
        '
        Me.HT223.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT223.Location = New System.Drawing.Point(1229, 1081)
        Me.HT223.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT223.Name = "HT223"
        Me.HT223.Size = New System.Drawing.Size(59, 22)
        Me.HT223.TabIndex = 2423
        Me.HT223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox243.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox243.Location = New System.Drawing.Point(1160, 1081)
        Me.TextBox243.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.ReadOnly = True
        Me.TextBox243.Size = New System.Drawing.Size(59, 22)
        Me.TextBox243.TabIndex = 2382
        Me.TextBox243.TabStop = False
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT222
        '
        Me.HT222.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT222.Location = New System.Drawing.Point(1091, 1081)
        Me.HT222.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT222.Name = "HT222"
        Me.HT222.Size = New System.Drawing.Size(59, 22)
    End Sub
End Class
